Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingenws

    ''' <summary>
    ''' Holds the per-animal result of a diervlag report. It inherits every element of
    ''' diergegevensDiervlagMeldingRequestType and adds the eight elements declared below.
    ''' XmlSerializer writes base-class elements before a subclass's own, so the inherited request
    ''' data comes first, then dierLandcode through geboorteDatum. Serializable lets runtime
    ''' serializers copy the private backing fields, while XmlSerializer only reads and writes the
    ''' public properties. The XmlType namespace places the type and, by default, its child elements
    ''' in the shared schema namespace. Elements in another namespace are skipped on input rather
    ''' than mapped.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class diergegevensDiervlagMeldingResponseType
        Inherits diergegevensDiervlagMeldingRequestType

        ''' <summary>
        ''' Starts as Nothing. While it stays Nothing, XmlSerializer leaves the dierLandcode element
        ''' out completely. An empty string still produces an empty element, so Nothing and "" mean
        ''' different things on the wire.
        ''' </summary>
        Private dierLandcodeField As String

        ''' <summary>
        ''' Kept as text, not as a number, so leading zeros and any letters in the value survive a
        ''' round trip unchanged.
        ''' </summary>
        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Held as a reference. A response built without a result has no verwerkingsresultaat
        ''' element, and code reading a deserialized response must test for Nothing before looking
        ''' inside it.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        ''' <summary>
        ''' Only stored and echoed here: nothing in this class produces or checks a meldingnummer.
        ''' </summary>
        Private meldingnummerField As String

        Private dierGeslachtField As String

        Private dierHaarkleurField As String

        ''' <summary>
        ''' Date kept as a plain string. No parsing or formatting happens, so the exact text
        ''' assigned is the exact text written.
        ''' </summary>
        Private geboorteDatumField As String

        ''' <summary>
        ''' XmlElement with no name maps the property to an element spelled exactly dierLandcode.
        ''' XML names are case-sensitive, so renaming the property also renames the element sent and
        ''' recognised.
        ''' </summary>
        <XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                ' Hands back the stored reference as is. No trimming or normalising happens on the
                ' way out.
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' The element's content is whatever XmlSerializer makes of verwerkingsresultaatType.
        ''' Assigning Nothing suppresses the element instead of writing an empty one.
        ''' </summary>
        <XmlElementAttribute()>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        ''' <summary>
        ''' Spelled geboorteDatum with a capital D here, while the Geboorte request and response
        ''' classes further down use geboortedatum. Because matching is case-sensitive, these are
        ''' two distinct element names and cannot be swapped between the classes.
        ''' </summary>
        <XmlElementAttribute()>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request record for one animal in a doodgeboren report, holding six elements in declaration
    ''' order. The XmlInclude registers diergegevensDoodGeborenDierResponseType with XmlSerializer.
    ''' A response instance held in a slot typed as this class can therefore be written with an
    ''' xsi:type attribute and read back as that subtype. Without the registration the serializer
    ''' throws an InvalidOperationException when it meets the subtype.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensDoodGeborenDierResponseType))>  _
    Public Class diergegevensDoodGeborenDierRequestType

        ''' <summary>
        ''' First of the three sel-prefixed identification strings. Each is optional on the wire
        ''' because a Nothing value drops its element.
        ''' </summary>
        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' Date text stored verbatim. No check ties it to any other date in the record.
        ''' </summary>
        Private doodDatumField As String

        ''' <summary>
        ''' Free-text identifier stored as a string. Its format is not checked here.
        ''' </summary>
        Private meldingeenheidDestructorField As String

        ''' <summary>
        ''' An Integer with no Specified companion, so it is always serialized. An object whose
        ''' dierSoort was never set goes out as &lt;dierSoort&gt;0&lt;/dierSoort&gt;, and a missing
        ''' element on input also reads back as 0. A real 0 therefore cannot be told apart from an
        ''' absent value.
        ''' </summary>
        Private dierSoortField As Integer

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.selDierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.selDierWerknummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property doodDatum() As String
            Get
                Return Me.doodDatumField
            End Get
            Set(ByVal value As String)
                Me.doodDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set(ByVal value As String)
                Me.meldingeenheidDestructorField = value
            End Set
        End Property

        ''' <summary>
        ''' Because this element has no Specified flag, there is no way at this layer to omit
        ''' dierSoort from the XML. Callers must set the intended code before serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As Integer)
                ' The setter accepts any Int32, negative values included. No range is enforced
                ' before the value is written.
                Me.dierSoortField = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Request record carrying two identity trios for one animal: the sel-prefixed landcode,
    ''' levensnummer and werknummer, and a second trio with the dierTijdelijk prefix, plus
    ''' dierSoort. All seven members are independent plain properties, so nothing here makes a trio
    ''' complete or consistent. The class neither inherits nor registers subtypes, so XmlSerializer
    ''' treats it as a single closed type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class diergegevensTijdelijkMerkRequestType

        ''' <summary>
        ''' The sel trio and the dierTijdelijk trio are serialized independently. Any subset of the
        ''' six strings may be present, depending on which are non-Nothing.
        ''' </summary>
        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' Written even when unset, so a forgotten assignment surfaces on the wire as 0 instead of
        ''' a missing element.
        ''' </summary>
        Private dierSoortField As Integer

        ''' <summary>
        ''' Mirrors selDierLandcode for the second identity. Leaving it Nothing while filling
        ''' dierTijdelijkLevensnummer produces a trio with one element missing, and no error is
        ''' raised.
        ''' </summary>
        Private dierTijdelijkLandcodeField As String

        Private dierTijdelijkLevensnummerField As String

        Private dierTijdelijkWerknummerField As String

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.selDierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.selDierWerknummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As Integer)
                Me.dierSoortField = value
            End Set
        End Property

        ''' <summary>
        ''' Element order follows declaration order: the three sel elements, then dierSoort, then
        ''' the three dierTijdelijk elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute()>
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkWerknummerField = value
            End Set
        End Property


    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class diergegevensTijdelijkMerkResponseType
        
        ''' <summary>
        ''' Response counterpart of the TijdelijkMerk request. It repeats the seven request members
        ''' as its own fields instead of inheriting them, then adds seven result members, for
        ''' fourteen in all. Because there is no inheritance, a request is copied into a response
        ''' field by field. A member added to the request class does not appear here automatically.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' Value type without a Specified flag, so every serialized response carries a dierSoort
        ''' element, 0 by default.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private dierTijdelijkLandcodeField As String
        
        Private dierTijdelijkLevensnummerField As String
        
        Private dierTijdelijkWerknummerField As String
        
        ''' <summary>
        ''' From here on the fields describe the processed animal rather than echo the request:
        ''' dierLandcode through dierGeslacht.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' Nothing means no verwerkingsresultaat element is written. After deserialization it stays
        ''' Nothing when the element was absent.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierWerknummerField As String
        
        ''' <summary>
        ''' Capital-D spelling, matching the other response records in this namespace.
        ''' </summary>
        Private geboorteDatumField As String
        
        Private dierGeslachtField As String
        
        ''' <summary>
        ''' Serialized first, because XmlSerializer follows the order in which these properties are
        ''' declared in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sits between the sel trio and the dierTijdelijk trio in the output, matching the
        ''' request's layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set
                Me.dierTijdelijkLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set
                Me.dierTijdelijkLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set
                Me.dierTijdelijkWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Placed after the echoed request members, so a reader sees the request data before the
        ''' outcome.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        
    End Class

''' <summary>
''' Query request for missing reports. It holds three identity elements (requestID,
''' relatienummerHouder, meldingeenheid), a set of sel-prefixed filters, a begin and end date and a
''' count. The two value-type members, selDiersoort and aantal, use the Specified pattern so they
''' can be left out of the XML entirely. The XmlInclude registers the response subclass, so a
''' response object can be written where this request type is declared, tagged with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
System.Serializable(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenOntbrekendeMeldingenResponseType)), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
Public Class raadplegenOntbrekendeMeldingenRequestType

    ''' <summary>
    ''' Correlation text. Nothing drops the element, so a request sent without an ID carries no
    ''' requestID element at all.
    ''' </summary>
    Private requestIDField As String

    Private relatienummerHouderField As String

    Private meldingeenheidField As String

    ''' <summary>
    ''' String filters like this one are optional: Nothing omits the element, while "" sends an
    ''' empty element that the receiver may read as a real value.
    ''' </summary>
    Private selSignaleringTypeAanleidingField As String

    Private selBerichttypeField As String

    ''' <summary>
    ''' Despite the ind prefix this is a String, not a Boolean. Whatever text is assigned is sent
    ''' unchanged.
    ''' </summary>
    Private indOntbrekendeGeboortemeldingField As String

    ''' <summary>
    ''' Value of the optional diersoort filter. It is only sent while selDiersoortFieldSpecified is
    ''' True, so assigning 3 here alone puts nothing on the wire.
    ''' </summary>
    Private selDiersoortField As Integer

    ''' <summary>
    ''' Presence flag for selDiersoort. It defaults to False, which keeps the integer filter out of
    ''' the request until a caller switches it on.
    ''' </summary>
    Private selDiersoortFieldSpecified As Boolean

    Private selMeldingeenheidTweedePartijField As String

    Private selTransportnummerField As String

    ''' <summary>
    ''' Begin of the queried period, held as text. No comparison with periodeEinddatum happens here,
    ''' so a begin after the end is sent as is.
    ''' </summary>
    Private periodeBegindatumField As String

    Private periodeEinddatumField As String

    ''' <summary>
    ''' Only serialized together with aantalFieldSpecified. With aantal = 50 and the flag False no
    ''' aantal element appears; with the flag True the XML carries &lt;aantal&gt;50&lt;/aantal&gt;.
    ''' </summary>
    Private aantalField As Integer

    ''' <summary>
    ''' Presence flag for aantal. On input XmlSerializer sets it True when an aantal element was
    ''' read, so it also tells whether a 0 came from the XML or is just the default.
    ''' </summary>
    Private aantalFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property requestID() As String
        Get
            Return Me.requestIDField
        End Get
        Set(ByVal value As String)
            Me.requestIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property relatienummerHouder() As String
        Get
            Return Me.relatienummerHouderField
        End Get
        Set(ByVal value As String)
            Me.relatienummerHouderField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property meldingeenheid() As String
        Get
            Return Me.meldingeenheidField
        End Get
        Set(ByVal value As String)
            Me.meldingeenheidField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property selSignaleringTypeAanleiding() As String
        Get
            Return Me.selSignaleringTypeAanleidingField
        End Get
        Set(ByVal value As String)
            Me.selSignaleringTypeAanleidingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property selBerichttype() As String
        Get
            Return Me.selBerichttypeField
        End Get
        Set(ByVal value As String)
            Me.selBerichttypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property indOntbrekendeGeboortemelding() As String
        Get
            Return Me.indOntbrekendeGeboortemeldingField
        End Get
        Set(ByVal value As String)
            Me.indOntbrekendeGeboortemeldingField = value
        End Set
    End Property

    ''' <summary>
    ''' Marked as a plain element, yet XmlSerializer consults selDiersoortSpecified before writing
    ''' it. Setting only this property is not enough to send the filter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property selDiersoort() As Integer
        Get
            Return Me.selDiersoortField
        End Get
        Set(ByVal value As Integer)
            Me.selDiersoortField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from becoming an element of its own. XmlSerializer still treats a
    ''' Boolean named &lt;member&gt;Specified as the presence switch for selDiersoort, and sets it
    ''' True on input exactly when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property selDiersoortSpecified() As Boolean
        Get
            Return Me.selDiersoortFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.selDiersoortFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property selMeldingeenheidTweedePartij() As String
        Get
            Return Me.selMeldingeenheidTweedePartijField
        End Get
        Set(ByVal value As String)
            Me.selMeldingeenheidTweedePartijField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property selTransportnummer() As String
        Get
            Return Me.selTransportnummerField
        End Get
        Set(ByVal value As String)
            Me.selTransportnummerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property periodeBegindatum() As String
        Get
            Return Me.periodeBegindatumField
        End Get
        Set(ByVal value As String)
            Me.periodeBegindatumField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property periodeEinddatum() As String
        Get
            Return Me.periodeEinddatumField
        End Get
        Set(ByVal value As String)
            Me.periodeEinddatumField = value
        End Set
    End Property

    ''' <summary>
    ''' A count sent as an Int32 element. Without aantalSpecified = True it is dropped, whatever its
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute()> _
    Public Property aantal() As Integer
        Get
            Return Me.aantalField
        End Get
        Set(ByVal value As Integer)
            Me.aantalField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set True before sending a count. After deserialization it reports whether the
    ''' response or request actually contained an aantal element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property aantalSpecified() As Boolean
        Get
            Return Me.aantalFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.aantalFieldSpecified = value
        End Set
    End Property


End Class

''' <summary>
''' Response to the missing-reports query. It inherits all the request members, so the serialized
''' response first repeats requestID through aantal (still honouring both Specified flags), then
''' appends verwerkingsresultaat and the transportgegevens entries. The base class registers this
''' type with XmlInclude, so a response can be carried in a slot typed as the request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class raadplegenOntbrekendeMeldingenResponseType
    Inherits raadplegenOntbrekendeMeldingenRequestType
    
    ''' <summary>
    ''' Outcome of the query. Nothing leaves the element out, and readers should check for Nothing
    ''' before inspecting it.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    ''' <summary>
    ''' Array of ontbrTransportGegevensType. XmlElement("transportgegevens") flattens it into
    ''' repeated &lt;transportgegevens&gt; siblings with no wrapper element, in array order. A
    ''' Nothing or empty array writes no elements, and a deserialized response with no entries can
    ''' leave this as Nothing, so test before looping.
    ''' </summary>
    Private transportgegevensField() As ontbrTransportGegevensType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            Me.verwerkingsresultaatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The explicit element name means each array item becomes its own &lt;transportgegevens&gt;
    ''' element directly under the response, not nested in a container.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("transportgegevens")>  _
    Public Property transportgegevens() As ontbrTransportGegevensType()
        Get
            Return Me.transportgegevensField
        End Get
        Set
            Me.transportgegevensField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Aanvoer report request built on vastleggenMeldingType. The five inherited header elements
''' (requestID, relatienummerHouder, meldingeenheid, actie, herstelIndicator) come first, then one
''' transportAanvoerGegevens element, then one diergegevensRequest element per array item. The
''' array's element type is diergroepsgegevensRequestType, whose XmlInclude list names both import
''' diergegevens classes. Instances of those subclasses can therefore be placed in it and are
''' written with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenAanvoerMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Single transport block. Nothing leaves it out, and there is exactly one such element when
    ''' set.
    ''' </summary>
    Private transportAanvoerGegevensField As transportAanvoerGegevensType
    
    ''' <summary>
    ''' Elements are typed as the base diergroepsgegevensRequestType. A
    ''' diergegevensImportRequestType item is accepted because that base registers it with
    ''' XmlInclude, and it then goes out with an xsi:type attribute naming the subclass.
    ''' </summary>
    Private diergegevensRequestField() As diergroepsgegevensRequestType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportAanvoerGegevens() As transportAanvoerGegevensType
        Get
            Return Me.transportAanvoerGegevensField
        End Get
        Set
            Me.transportAanvoerGegevensField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated &lt;diergegevensRequest&gt; elements follow the transport block directly. The array
    ''' length equals the number of animals sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensRequest")>  _
    Public Property diergegevensRequest() As diergroepsgegevensRequestType()
        Get
            Return Me.diergegevensRequestField
        End Get
        Set
            Me.diergegevensRequestField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Response to the aanvoer report. It has the same five header elements and the same transport
''' block as the request, but its per-animal list is typed diergroepsgegevensResponseType, which
''' carries verwerkingsresultaat and meldingnummer per animal. Request and response are sibling
''' subclasses of vastleggenMeldingType, not parent and child, so neither can stand in for the
''' other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenAanvoerMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportAanvoerGegevensField As transportAanvoerGegevensType
    
    ''' <summary>
    ''' One entry per processed animal, each with its own verwerkingsresultaat. Matching an entry to
    ''' a request item is up to the caller, for example by dierLandcode and dierLevensnummer, since
    ''' nothing links them here.
    ''' </summary>
    Private diergegevensResponseField() As diergroepsgegevensResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportAanvoerGegevens() As transportAanvoerGegevensType
        Get
            Return Me.transportAanvoerGegevensField
        End Get
        Set
            Me.transportAanvoerGegevensField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as repeated &lt;diergegevensResponse&gt; siblings. A response with no animals can
    ''' come back with this property left as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensResponse")>  _
    Public Property diergegevensResponse() As diergroepsgegevensResponseType()
        Get
            Return Me.diergegevensResponseField
        End Get
        Set
            Me.diergegevensResponseField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Afvoer report request: the inherited five-element header, one transportAfvoerGegevens block and
''' a list of diergegevensSelRequestType entries. Each entry selects an animal through the
''' sel-prefixed trio plus dierSoort and meldingnummerOorsprong. The transport block here has more
''' members than the aanvoer one, including carrier details and an optional expected duration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenAfvoerMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private transportAfvoerGegevensField As transportAfvoerGegevensType
    
    ''' <summary>
    ''' Entries use the selection record, not the diergroepsgegevens record used by aanvoer. The two
    ''' lists are not interchangeable even though both describe animals.
    ''' </summary>
    Private diergegevensSelRequestField() As diergegevensSelRequestType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportAfvoerGegevens() As transportAfvoerGegevensType
        Get
            Return Me.transportAfvoerGegevensField
        End Get
        Set
            Me.transportAfvoerGegevensField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item becomes a &lt;diergegevensSelRequest&gt; element after the transport block,
    ''' in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSelRequest")>  _
    Public Property diergegevensSelRequest() As diergegevensSelRequestType()
        Get
            Return Me.diergegevensSelRequestField
        End Get
        Set
            Me.diergegevensSelRequestField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Response to the afvoer report, mirroring the request's header and transport block. Its
''' per-animal list is typed diergegevensSelResponseType, which echoes the five selection members
''' and then adds the result members. It shares only the header with the request, through
''' vastleggenMeldingType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenAfvoerMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportAfvoerGegevensField As transportAfvoerGegevensType
    
    ''' <summary>
    ''' One result record per animal, in whatever order the service returned them. Nothing here
    ''' sorts or indexes them.
    ''' </summary>
    Private diergegevensSelResponseField() As diergegevensSelResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportAfvoerGegevens() As transportAfvoerGegevensType
        Get
            Return Me.transportAfvoerGegevensField
        End Get
        Set
            Me.transportAfvoerGegevensField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened to repeated &lt;diergegevensSelResponse&gt; elements. Test for Nothing before
    ''' iterating a deserialized response.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSelResponse")>  _
    Public Property diergegevensSelResponse() As diergegevensSelResponseType()
        Get
            Return Me.diergegevensSelResponseField
        End Get
        Set
            Me.diergegevensSelResponseField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Response for a combined import-and-slaughter report. It carries the common header, a
''' transportCombiImportSlachtGegevens block and a list of diergegevensCombiImportSlachtResponse
''' entries. It is one of the eighteen subclasses that vastleggenMeldingType registers with
''' XmlInclude, so it can be written and read through a vastleggenMeldingType-typed reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenCombiImportSlachtMeldingResponseType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' One combined transport block. Nothing omits the element.
    ''' </summary>
    Private transportCombiImportSlachtGegevensField As transportCombiImportSlachtGegevensType
    
    ''' <summary>
    ''' Per-animal results flattened into repeated &lt;diergegevensCombiImportSlachtResponse&gt;
    ''' elements, which can be Nothing when none were returned.
    ''' </summary>
    Private diergegevensCombiImportSlachtResponseField() As diergegevensCombiImportSlachtResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportCombiImportSlachtGegevens() As transportCombiImportSlachtGegevensType
        Get
            Return Me.transportCombiImportSlachtGegevensField
        End Get
        Set
            Me.transportCombiImportSlachtGegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportSlachtResponse")>  _
    Public Property diergegevensCombiImportSlachtResponse() As diergegevensCombiImportSlachtResponseType()
        Get
            Return Me.diergegevensCombiImportSlachtResponseField
        End Get
        Set
            Me.diergegevensCombiImportSlachtResponseField = value
        End Set
    End Property
End Class

    ''' <summary>
    ''' Diervlag report request. It derives from vastleggenMeldingOptioneelHerstelType rather than
    ''' vastleggenMeldingType, so although its header has the same five element names, it is not in
    ''' the vastleggenMeldingType XmlInclude list. It cannot be serialized through a
    ''' vastleggenMeldingType reference. It has no transport block: the header is followed directly
    ''' by the per-animal diervlag entries.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenDiervlagMeldingRequestType
        Inherits vastleggenMeldingOptioneelHerstelType

        ''' <summary>
        ''' Array of diervlag request records. Each item becomes one
        ''' &lt;diergegevensDiervlagMeldingRequest&gt; element right after the header.
        ''' </summary>
        Private diergegevensDiervlagMeldingRequestField() As diergegevensDiervlagMeldingRequestType

        ''' <summary>
        ''' XmlElement with a name flattens the array without a wrapper. An empty array produces a
        ''' message with only the header elements.
        ''' </summary>
        <XmlElement("diergegevensDiervlagMeldingRequest")> _
        Public Property diergegevensDiervlagMeldingRequest() As diergegevensDiervlagMeldingRequestType()
            Get
                Return Me.diergegevensDiervlagMeldingRequestField
            End Get
            Set(value As diergegevensDiervlagMeldingRequestType())
                Me.diergegevensDiervlagMeldingRequestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response to the diervlag report. It has the same header base as the request and a list of
    ''' diergegevensDiervlagMeldingResponseType records, each of which inherits the request record
    ''' and adds result members. The request and response classes are separate subclasses, both
    ''' registered on vastleggenMeldingOptioneelHerstelType.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenDiervlagMeldingResponseType
        Inherits vastleggenMeldingOptioneelHerstelType


        ''' <summary>
        ''' Per-animal diervlag results. Each item carries its request data followed by the added
        ''' result elements.
        ''' </summary>
        Private diergegevensDiervlagMeldingResponseField() As diergegevensDiervlagMeldingResponseType

        ''' <summary>
        ''' Deserializing a response with no result entries can leave this Nothing, so guard before
        ''' looping.
        ''' </summary>
        <XmlElement("diergegevensDiervlagMeldingResponse")> _
        Public Property diergegevensDiervlagMeldingResponse() As diergegevensDiervlagMeldingResponseType()
            Get
                Return Me.diergegevensDiervlagMeldingResponseField
            End Get
            Set(value As diergegevensDiervlagMeldingResponseType())
                Me.diergegevensDiervlagMeldingResponseField = value
            End Set
        End Property
    End Class

''' <summary>
''' Dood report request on the common header. One transportDoodGegevens block (departure time,
''' category, group text and an optional animal count) is followed by diergegevensDoodRequest
''' entries. The entry type registers its response subclass with XmlInclude, so a response record
''' could be put in this array and would be written with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenDoodMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Transport details for the dood report. Nothing omits the block, and only its own count
    ''' member has a Specified switch.
    ''' </summary>
    Private transportDoodGegevensField As transportDoodGegevensType
    
    ''' <summary>
    ''' Each item names one animal by the sel trio plus dierSoort, meldingnummerOorsprong, doodDatum
    ''' and meldingeenheidDestructor.
    ''' </summary>
    Private diergegevensDoodRequestField() As diergegevensDoodRequestType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportDoodGegevens() As transportDoodGegevensType
        Get
            Return Me.transportDoodGegevensField
        End Get
        Set
            Me.transportDoodGegevensField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Array items follow the transport block as repeated &lt;diergegevensDoodRequest&gt; elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodRequest")>  _
    Public Property diergegevensDoodRequest() As diergegevensDoodRequestType()
        Get
            Return Me.diergegevensDoodRequestField
        End Get
        Set
            Me.diergegevensDoodRequestField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Response to the dood report. It repeats the header and transport block and holds
''' diergegevensDoodResponseType records. Each record inherits the seven request elements and
''' appends eight result elements, so one response entry carries fifteen elements in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenDoodMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportDoodGegevensField As transportDoodGegevensType
    
    ''' <summary>
    ''' Result records typed as the response subclass. Unlike the request array, no xsi:type is
    ''' needed because the declared and actual types match.
    ''' </summary>
    Private diergegevensDoodResponseField() As diergegevensDoodResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportDoodGegevens() As transportDoodGegevensType
        Get
            Return Me.transportDoodGegevensField
        End Get
        Set
            Me.transportDoodGegevensField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as repeated &lt;diergegevensDoodResponse&gt; elements. Check for Nothing when none
    ''' were returned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodResponse")>  _
    Public Property diergegevensDoodResponse() As diergegevensDoodResponseType()
        Get
            Return Me.diergegevensDoodResponseField
        End Get
        Set
            Me.diergegevensDoodResponseField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Export report request on the common header: one transportExportGegevens block followed by
''' diergegevensExportRequest entries. Only the wrapper is defined here; the members of those two
''' referenced types decide the rest of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenExportMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Transport block of the export report. When Nothing, the header is followed directly by the
    ''' animal entries.
    ''' </summary>
    Private transportExportGegevensField As transportExportGegevensType
    
    ''' <summary>
    ''' Repeated &lt;diergegevensExportRequest&gt; elements in array order.
    ''' </summary>
    Private diergegevensExportRequestField() As diergegevensExportRequestType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportExportGegevens() As transportExportGegevensType
        Get
            Return Me.transportExportGegevensField
        End Get
        Set
            Me.transportExportGegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensExportRequest")>  _
    Public Property diergegevensExportRequest() As diergegevensExportRequestType()
        Get
            Return Me.diergegevensExportRequestField
        End Get
        Set
            Me.diergegevensExportRequestField = value
        End Set
    End Property
End Class

''' <summary>
''' Response to the export report with the same header and transport block as the request and a list
''' of diergegevensExportResponseType results. It is registered on vastleggenMeldingType, so it
''' round-trips through a reference of that base type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenExportMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportExportGegevensField As transportExportGegevensType
    
    ''' <summary>
    ''' One export result per animal. The array may be Nothing after deserialization.
    ''' </summary>
    Private diergegevensExportResponseField() As diergegevensExportResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportExportGegevens() As transportExportGegevensType
        Get
            Return Me.transportExportGegevensField
        End Get
        Set
            Me.transportExportGegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensExportResponse")>  _
    Public Property diergegevensExportResponse() As diergegevensExportResponseType()
        Get
            Return Me.diergegevensExportResponseField
        End Get
        Set
            Me.diergegevensExportResponseField = value
        End Set
    End Property
End Class

''' <summary>
''' Geboorte report request. It has only the common header and the animal list, with no transport
''' block. Each diergegevensGeboorteRequestType entry carries fifteen elements: the sel trio for the
''' newborn, dierSoort, dierCategorie, meldingnummerOorsprong, sex, colour, birth date, a sel trio
''' for the mother and an alias trio.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenGeboorteMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Holds the newborn records. An array of length 3 produces three
    ''' &lt;diergegevensGeboorteRequest&gt; elements after the header.
    ''' </summary>
    Private diergegevensGeboorteRequestField() As diergegevensGeboorteRequestType
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensGeboorteRequest")>  _
    Public Property diergegevensGeboorteRequest() As diergegevensGeboorteRequestType()
        Get
            Return Me.diergegevensGeboorteRequestField
        End Get
        Set
            Me.diergegevensGeboorteRequestField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Response to the geboorte report, with the header followed by diergegevensGeboorteResponseType
''' entries. Each entry repeats the fifteen request elements and adds eleven result elements,
''' including the mother's data, for twenty-six in all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenGeboorteMeldingResponseType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Per-newborn results. Each one carries its own verwerkingsresultaat, so one animal can fail
    ''' while others succeed.
    ''' </summary>
    Private diergegevensGeboorteResponseField() As diergegevensGeboorteResponseType
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensGeboorteResponse")>  _
    Public Property diergegevensGeboorteResponse() As diergegevensGeboorteResponseType()
        Get
            Return Me.diergegevensGeboorteResponseField
        End Get
        Set
            Me.diergegevensGeboorteResponseField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Import report request: the common header, one transportImportGegevens block and
''' diergegevensImportRequest entries. Each entry inherits the four diergroepsgegevensRequestType
''' elements and appends twelve import-specific ones, sixteen elements per animal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenImportMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Import transport data, including the optional counts and transportnummer with their
    ''' Specified switches.
    ''' </summary>
    Private transportImportGegevensField As transportImportGegevensType
    
    ''' <summary>
    ''' Typed as the import subclass directly, so no xsi:type attribute is needed for these items.
    ''' </summary>
    Private diergegevensImportRequestField() As diergegevensImportRequestType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportImportGegevens() As transportImportGegevensType
        Get
            Return Me.transportImportGegevensField
        End Get
        Set
            Me.transportImportGegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensImportRequest")>  _
    Public Property diergegevensImportRequest() As diergegevensImportRequestType()
        Get
            Return Me.diergegevensImportRequestField
        End Get
        Set
            Me.diergegevensImportRequestField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Response to the import report. Its animal list is typed diergegevensImportResponseType, which
''' derives from diergroepsgegevensRequestType, not from a response base. Each result therefore
''' starts with the four diergroepsgegevens elements and then its own twenty, twenty-four per
''' animal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenImportMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportImportGegevensField As transportImportGegevensType
    
    ''' <summary>
    ''' Import results per animal. May be Nothing when the response contains none.
    ''' </summary>
    Private diergegevensImportResponseField() As diergegevensImportResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportImportGegevens() As transportImportGegevensType
        Get
            Return Me.transportImportGegevensField
        End Get
        Set
            Me.transportImportGegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensImportResponse")>  _
    Public Property diergegevensImportResponse() As diergegevensImportResponseType()
        Get
            Return Me.diergegevensImportResponseField
        End Get
        Set
            Me.diergegevensImportResponseField = value
        End Set
    End Property
    
End Class

    ''' <summary>
    ''' Header base for the Diervlag and VervangendMerk report classes, with five string elements.
    ''' Each of the four XmlInclude entries registers one of the request or response subclasses
    ''' derived from it here, so a variable typed as this base can hold any of them and the
    ''' serializer writes xsi:type. The element names match vastleggenMeldingType, but this is a
    ''' distinct type. Moving a header between the two hierarchies means copying the five fields.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlInclude(GetType(vastleggenDiervlagMeldingResponseType))> _
    <XmlInclude(GetType(vastleggenDiervlagMeldingRequestType))> _
    <XmlInclude(GetType(vastleggenVervangendMerkResponseType))> _
    <XmlInclude(GetType(vastleggenVervangendMerkRequestType))> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenMeldingOptioneelHerstelType

        ''' <summary>
        ''' Echo and correlation text. Nothing leaves the element out.
        ''' </summary>
        Private requestIDField As String

        Private relatienummerHouderField As String

        Private meldingeenheidField As String

        ''' <summary>
        ''' Action code held as text. No list of allowed values is enforced here.
        ''' </summary>
        Private actieField As String

        ''' <summary>
        ''' Present in this base and in vastleggenMeldingType, but absent from
        ''' vastleggenMerkenMeldingType. Only the first two header bases can carry it.
        ''' </summary>
        Private herstelIndicatorField As String

        ''' <summary>
        ''' Serialized first in every subclass, because base-class elements precede the subclass's
        ''' own.
        ''' </summary>
        <XmlElement()> _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(value As String)
                Me.requestIDField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set(value As String)
                Me.relatienummerHouderField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set(value As String)
                Me.meldingeenheidField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set(value As String)
                Me.actieField = value
            End Set
        End Property

        ''' <summary>
        ''' Written last among the header elements, immediately before the subclass's own content.
        ''' </summary>
        <XmlElement()> _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set(value As String)
                Me.herstelIndicatorField = value
            End Set
        End Property


    End Class

''' <summary>
''' Common header base for the vastleggen report classes declared here: requestID,
''' relatienummerHouder, meldingeenheid, actie and herstelIndicator, in that order. The eighteen
''' XmlInclude entries name every subclass of it in this namespace. A new subclass added without a
''' matching XmlInclude makes XmlSerializer throw when such an object is written through a
''' vastleggenMeldingType reference. Every subclass's XML therefore starts with these five elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAanvoerMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAanvoerMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAfvoerMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAfvoerMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenImportMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenImportMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenGeboorteMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenGeboorteMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenExportMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenExportMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenNoodslachtMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenNoodslachtMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenSlachtMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenSlachtMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportSlachtMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportExportMeldingResponseType))>  _
Public Class vastleggenMeldingType
    
    ''' <summary>
    ''' Echoed between request and response. No uniqueness or format is enforced by this class.
    ''' </summary>
    Private requestIDField As String
    
    ''' <summary>
    ''' Text identifier of the holder. Kept as a string, so leading zeros are preserved.
    ''' </summary>
    Private relatienummerHouderField As String
    
    Private meldingeenheidField As String
    
    Private actieField As String
    
    ''' <summary>
    ''' Optional like the other header strings: Nothing suppresses the element.
    ''' </summary>
    Private herstelIndicatorField As String
    
    ''' <summary>
    ''' Element name equals the property name, so each subclass emits &lt;requestID&gt; first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property requestID() As String
        Get
            Return Me.requestIDField
        End Get
        Set
            Me.requestIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property relatienummerHouder() As String
        Get
            Return Me.relatienummerHouderField
        End Get
        Set
            Me.relatienummerHouderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingeenheid() As String
        Get
            Return Me.meldingeenheidField
        End Get
        Set
            Me.meldingeenheidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property actie() As String
        Get
            Return Me.actieField
        End Get
        Set
            Me.actieField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last header element. Subclass elements such as a transport block or animal list follow
    ''' it directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property herstelIndicator() As String
        Get
            Return Me.herstelIndicatorField
        End Get
        Set
            Me.herstelIndicatorField = value
        End Set
    End Property
    
    
End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class vastleggenMerkblokkadeMeldingRequestType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Merkblokkade report request. It has the four-element header from
        ''' vastleggenMerkenMeldingType (no herstelIndicator) followed by one
        ''' diergegevensMerkblokkadeRequest element per array item. There is no transport block.
        ''' Each item carries the dier trio, dierSoort and a redenBlokkade text.
        ''' </summary>
        Private diergegevensMerkblokkadeRequestField() As diergegevensMerkblokkadeRequestType
        
        ''' <summary>
        ''' Items are flattened into repeated elements. An empty array yields a message containing
        ''' only the four header elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkblokkadeRequest")>  _
        Public Property diergegevensMerkblokkadeRequest() As diergegevensMerkblokkadeRequestType()
            Get
                Return Me.diergegevensMerkblokkadeRequestField
            End Get
            Set
                Me.diergegevensMerkblokkadeRequestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class vastleggenMerkblokkadeMeldingResponseType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Response to the merkblokkade report: the same four-element header, then one
        ''' diergegevensMerkblokkadeResponse per animal. Each echoes the five request elements and
        ''' adds verwerkingsresultaat and meldingnummer.
        ''' </summary>
        Private diergegevensMerkblokkadeResponseField() As diergegevensMerkblokkadeResponseType
        
        ''' <summary>
        ''' Result list. It can be Nothing after deserialization when the service returned no
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkblokkadeResponse")>  _
        Public Property diergegevensMerkblokkadeResponse() As diergegevensMerkblokkadeResponseType()
            Get
                Return Me.diergegevensMerkblokkadeResponseField
            End Get
            Set
                Me.diergegevensMerkblokkadeResponseField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOvernameMerkenResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOvernameMerkenRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOverdrachtMerkenResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOverdrachtMerkenRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMerkblokkadeMeldingResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMerkblokkadeMeldingRequestType))>  _
    Partial Public Class vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Header base for the merk reports (Overname, Overdracht, Merkblokkade, request and
        ''' response each): requestID, relatienummerHouder, meldingeenheid and actie. It has no
        ''' herstelIndicator, so none of those six classes can send one. Its six XmlInclude entries
        ''' cover each of those subclasses, letting them travel through a reference of this base
        ''' type with xsi:type.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' Last of the four header elements here. Subclass content begins right after it.
        ''' </summary>
        Private actieField As String
        
        ''' <summary>
        ''' The first element written for every merk report.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set
                Me.actieField = value
            End Set
        End Property
        
        
    End Class

''' <summary>
''' Noodslacht report request on the common header. Unlike most reports here, it carries a single
''' diergegevensNoodslachtRequest object rather than an array. The message therefore holds at most
''' one animal element, and assigning Nothing sends the header alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenNoodslachtMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Single reference, not an array. Exactly one element is written when it is set, and none when
    ''' it is Nothing.
    ''' </summary>
    Private diergegevensNoodslachtRequestField As diergegevensNoodslachtRequestType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property diergegevensNoodslachtRequest() As diergegevensNoodslachtRequestType
        Get
            Return Me.diergegevensNoodslachtRequestField
        End Get
        Set
            Me.diergegevensNoodslachtRequestField = value
        End Set
    End Property
End Class

''' <summary>
''' Response to the noodslacht report: the common header followed by at most one
''' diergegevensNoodslachtResponse element. Reading code gets Nothing here when the element was
''' absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenNoodslachtMeldingResponseType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' One result object. Check for Nothing before reading it after deserialization.
    ''' </summary>
    Private diergegevensNoodslachtResponseField As diergegevensNoodslachtResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property diergegevensNoodslachtResponse() As diergegevensNoodslachtResponseType
        Get
            Return Me.diergegevensNoodslachtResponseField
        End Get
        Set
            Me.diergegevensNoodslachtResponseField = value
        End Set
    End Property
End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class vastleggenOverdrachtMerkenRequestType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Overdracht report request. The four-element merk header is followed by a
        ''' transportOverdrachtGegevens block holding one relatienummerAcceptant element, then
        ''' diergegevensMerkRequest entries. It shares the animal record type with the Overname
        ''' request, so only the transport block differs between the two.
        ''' </summary>
        Private transportOverdrachtGegevensField As transportOverdrachtGegevensType
        
        ''' <summary>
        ''' Each animal is named by dierLandcode, dierLevensnummer, dierWerknummer and dierSoort,
        ''' with no sel prefix, unlike most other request records.
        ''' </summary>
        Private diergegevensMerkRequestField() As diergegevensMerkRequestType
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transportOverdrachtGegevens() As transportOverdrachtGegevensType
            Get
                Return Me.transportOverdrachtGegevensField
            End Get
            Set
                Me.transportOverdrachtGegevensField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened into repeated &lt;diergegevensMerkRequest&gt; elements after the transport
        ''' block.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkRequest")>  _
        Public Property diergegevensMerkRequest() As diergegevensMerkRequestType()
            Get
                Return Me.diergegevensMerkRequestField
            End Get
            Set
                Me.diergegevensMerkRequestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class vastleggenOverdrachtMerkenResponseType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Response to the overdracht report with the same header and transport block, followed by
        ''' diergegevensMerkResponse records that echo the four animal elements and add
        ''' verwerkingsresultaat and meldingnummer.
        ''' </summary>
        Private transportOverdrachtGegevensField As transportOverdrachtGegevensType
        
        ''' <summary>
        ''' Per-animal results shared in form with the Overname response.
        ''' </summary>
        Private diergegevensMerkResponseField() As diergegevensMerkResponseType
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transportOverdrachtGegevens() As transportOverdrachtGegevensType
            Get
                Return Me.transportOverdrachtGegevensField
            End Get
            Set
                Me.transportOverdrachtGegevensField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkResponse")>  _
        Public Property diergegevensMerkResponse() As diergegevensMerkResponseType()
            Get
                Return Me.diergegevensMerkResponseField
            End Get
            Set
                Me.diergegevensMerkResponseField = value
            End Set
        End Property
    End Class

''' <summary>
''' Slacht report request: the common header followed by diergegevensSlachtRequest entries, with no
''' transport block. The entries' element layout is set by diergegevensSlachtRequestType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenSlachtMeldingRequestType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Each array item becomes one &lt;diergegevensSlachtRequest&gt; element, in array order.
    ''' </summary>
    Private diergegevensSlachtRequestField() As diergegevensSlachtRequestType
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSlachtRequest")>  _
    Public Property diergegevensSlachtRequest() As diergegevensSlachtRequestType()
        Get
            Return Me.diergegevensSlachtRequestField
        End Get
        Set
            Me.diergegevensSlachtRequestField = value
        End Set
    End Property
End Class

''' <summary>
''' Response to the slacht report: the header followed by diergegevensSlachtResponse entries. It is
''' one of the types registered on vastleggenMeldingType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenSlachtMeldingResponseType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Results may be Nothing when none were returned, so guard before iterating.
    ''' </summary>
    Private diergegevensSlachtResponseField() As diergegevensSlachtResponseType
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSlachtResponse")>  _
    Public Property diergegevensSlachtResponse() As diergegevensSlachtResponseType()
        Get
            Return Me.diergegevensSlachtResponseField
        End Get
        Set
            Me.diergegevensSlachtResponseField = value
        End Set
    End Property
End Class

    ''' <summary>
    ''' VervangendMerk report request on the optional-herstel header. The five header elements come
    ''' first, then one diergegevensVervangendMerkRequest per item. Each item names an animal
    ''' through the sel trio and dierSoort, and adds a dierVervangend trio, meldingnummerOorsprong
    ''' and vervangingsdatum.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenVervangendMerkRequestType
        Inherits vastleggenMeldingOptioneelHerstelType


        ''' <summary>
        ''' Array of replacement-mark records. Each is written as its own element, in array order.
        ''' </summary>
        Private diergegevensVervangendMerkRequestField() As diergegevensVervangendMerkRequestType

        ''' <summary>
        ''' No wrapper element is produced. The items sit directly beneath the report element after
        ''' herstelIndicator.
        ''' </summary>
        <XmlElement("diergegevensVervangendMerkRequest")> _
        Public Property diergegevensVervangendMerkRequest() As diergegevensVervangendMerkRequestType()
            Get
                Return Me.diergegevensVervangendMerkRequestField
            End Get
            Set(value As diergegevensVervangendMerkRequestType())
                Me.diergegevensVervangendMerkRequestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response to the vervangend-merk report with the same header base. Each
    ''' diergegevensVervangendMerkResponse repeats the nine request elements and adds seven result
    ''' elements, sixteen in all.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenVervangendMerkResponseType
        Inherits vastleggenMeldingOptioneelHerstelType


        ''' <summary>
        ''' Result list. Each entry carries its own verwerkingsresultaat.
        ''' </summary>
        Private diergegevensVervangendMerkResponseField() As diergegevensVervangendMerkResponseType

        <XmlElement("diergegevensVervangendMerkResponse")> _
        Public Property diergegevensVervangendMerkResponse() As diergegevensVervangendMerkResponseType()
            Get
                Return Me.diergegevensVervangendMerkResponseField
            End Get
            Set(value As diergegevensVervangendMerkResponseType())
                Me.diergegevensVervangendMerkResponseField = value
            End Set
        End Property
    End Class

''' <summary>
''' Standalone record of four text elements: maatregelCode, omschrijving, datumIngang and
''' datumEinde. All four are strings, so no date ordering or code validation happens here, and any
''' member left Nothing is simply omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vlagsoortMaatregelType
    
    ''' <summary>
    ''' A code kept as text. Comparing codes needs ordinal string comparison, since no numeric
    ''' conversion is done.
    ''' </summary>
    Private maatregelCodeField As String
    
    Private omschrijvingField As String
    
    ''' <summary>
    ''' Start date as text. The class does not check it against datumEinde.
    ''' </summary>
    Private datumIngangField As String
    
    ''' <summary>
    ''' End date as text. Nothing leaves the element out, which a receiver may read as open-ended.
    ''' </summary>
    Private datumEindeField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property maatregelCode() As String
        Get
            Return Me.maatregelCodeField
        End Get
        Set
            Me.maatregelCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property omschrijving() As String
        Get
            Return Me.omschrijvingField
        End Get
        Set
            Me.omschrijvingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property datumIngang() As String
        Get
            Return Me.datumIngangField
        End Get
        Set
            Me.datumIngangField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property datumEinde() As String
        Get
            Return Me.datumEindeField
        End Get
        Set
            Me.datumEindeField = value
        End Set
    End Property
    
    
End Class

    ''' <summary>
    ''' Per-animal record of a dood request, with seven elements: the sel trio, dierSoort,
    ''' meldingnummerOorsprong, doodDatum and meldingeenheidDestructor. The XmlInclude registers
    ''' diergegevensDoodResponseType. That subclass can therefore be stored in a slot typed as this
    ''' class and is written with an xsi:type attribute instead of causing a serialization error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensDoodResponseType))>  _
    Public Class diergegevensDoodRequestType
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' Always written, since it is an Integer without a Specified companion. Unset means 0 on
        ''' the wire.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Links back to an earlier report number as text. Nothing omits the element.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Date of death as text, passed through without validation.
        ''' </summary>
        Private doodDatumField As String
        
        Private meldingeenheidDestructorField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dierSoort sits fourth, after the sel trio, in every serialized dood record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property doodDatum() As String
            Get
                Return Me.doodDatumField
            End Get
            Set
                Me.doodDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                Me.meldingeenheidDestructorField = value
            End Set
        End Property
        
        
    End Class

''' <summary>
''' Per-animal result of a dood report. It inherits the seven request elements and appends eight
''' result elements, so a serialized entry reads selDierLandcode, selDierLevensnummer,
''' selDierWerknummer, dierSoort, meldingnummerOorsprong, doodDatum, meldingeenheidDestructor, then
''' dierLandcode through dierWerknummer. Because the base declares it with XmlInclude, it can also
''' travel in a request-typed array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class diergegevensDoodResponseType
    Inherits diergegevensDoodRequestType
    
    ''' <summary>
    ''' The result's own identity. It is separate from the inherited sel fields, so the two can
    ''' differ after processing.
    ''' </summary>
    Private dierLandcodeField As String
    
    Private dierLevensnummerField As String
    
    ''' <summary>
    ''' Result of processing this animal. Nothing drops the element.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private meldingnummerField As String
    
    Private geboorteDatumField As String
    
    Private dierHaarkleurField As String
    
    Private dierGeslachtField As String
    
    ''' <summary>
    ''' Declared last, so werknummer is the final element of each serialized dood result.
    ''' </summary>
    Private dierWerknummerField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierLandcode() As String
        Get
            Return Me.dierLandcodeField
        End Get
        Set
            Me.dierLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierLevensnummer() As String
        Get
            Return Me.dierLevensnummerField
        End Get
        Set
            Me.dierLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            Me.verwerkingsresultaatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            Me.meldingnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property geboorteDatum() As String
        Get
            Return Me.geboorteDatumField
        End Get
        Set
            Me.geboorteDatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeslacht() As String
        Get
            Return Me.dierGeslachtField
        End Get
        Set
            Me.dierGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierWerknummer() As String
        Get
            Return Me.dierWerknummerField
        End Get
        Set
            Me.dierWerknummerField = value
        End Set
    End Property
End Class

''' <summary>
''' Per-newborn request record with fifteen elements, and no base class and no XmlInclude. It covers
''' the newborn's sel trio, dierSoort, dierCategorie, meldingnummerOorsprong, sex, colour, birth
''' date, the mother's sel trio and an alias trio. dierCategorie is a String mapped to the XML
''' integer type, so the text is sent as is.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class diergegevensGeboorteRequestType
    
    Private selDierLandcodeField As String
    
    Private selDierLevensnummerField As String
    
    Private selDierWerknummerField As String
    
    ''' <summary>
    ''' Integer without a Specified flag, so a newborn record always carries a dierSoort element, 0
    ''' if never assigned.
    ''' </summary>
    Private dierSoortField As Integer
    
    ''' <summary>
    ''' Stored as a String but declared as XML integer. The number of digits is not limited by
    ''' Int32, and the class does not check the text for digits.
    ''' </summary>
    Private dierCategorieField As String
    
    Private meldingnummerOorsprongField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    ''' <summary>
    ''' Lower-case d in geboortedatum. This is a different element name from the geboorteDatum used
    ''' in the response records elsewhere.
    ''' </summary>
    Private geboortedatumField As String
    
    ''' <summary>
    ''' Start of the mother's selection trio. Each of its three strings is optional on the wire.
    ''' </summary>
    Private selMoederLandcodeField As String
    
    Private selMoederLevensnummerField As String
    
    Private selMoederWerknummerField As String
    
    ''' <summary>
    ''' Start of the alias trio, serialized after the mother's trio in declaration order.
    ''' </summary>
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    Private dierAliasWerknummerField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selDierLandcode() As String
        Get
            Return Me.selDierLandcodeField
        End Get
        Set
            Me.selDierLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selDierLevensnummer() As String
        Get
            Return Me.selDierLevensnummerField
        End Get
        Set
            Me.selDierLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selDierWerknummer() As String
        Get
            Return Me.selDierWerknummerField
        End Get
        Set
            Me.selDierWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierSoort() As Integer
        Get
            Return Me.dierSoortField
        End Get
        Set
            Me.dierSoortField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="integer" tells XmlSerializer to type this element as xs:integer while the
    ''' property stays a String. For example, "12" is written as
    ''' &lt;dierCategorie&gt;12&lt;/dierCategorie&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingnummerOorsprong() As String
        Get
            Return Me.meldingnummerOorsprongField
        End Get
        Set
            Me.meldingnummerOorsprongField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeslacht() As String
        Get
            Return Me.dierGeslachtField
        End Get
        Set
            Me.dierGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Birth date of the newborn as text. Nothing here compares it with any other date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property geboortedatum() As String
        Get
            Return Me.geboortedatumField
        End Get
        Set
            Me.geboortedatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selMoederLandcode() As String
        Get
            Return Me.selMoederLandcodeField
        End Get
        Set
            Me.selMoederLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selMoederLevensnummer() As String
        Get
            Return Me.selMoederLevensnummerField
        End Get
        Set
            Me.selMoederLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selMoederWerknummer() As String
        Get
            Return Me.selMoederWerknummerField
        End Get
        Set
            Me.selMoederWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasWerknummer() As String
        Get
            Return Me.dierAliasWerknummerField
        End Get
        Set
            Me.dierAliasWerknummerField = value
        End Set
    End Property
    
    
End Class

''' <summary>
''' Per-newborn result record with twenty-six members and no base class. The first fifteen repeat
''' the request layout member for member. Then come the processed identity (dierLandcode,
''' dierLevensnummer, dierWerknummer), verwerkingsresultaat, meldingnummer, and six mother elements.
''' Because the request fields are duplicated, copying data from a diergegevensGeboorteRequestType
''' is done field by field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class diergegevensGeboorteResponseType
    
    Private selDierLandcodeField As String
    
    Private selDierLevensnummerField As String
    
    Private selDierWerknummerField As String
    
    ''' <summary>
    ''' Always present in the XML, as 0 when unset.
    ''' </summary>
    Private dierSoortField As Integer
    
    ''' <summary>
    ''' Integer-typed element held as text, the same mapping as in the request record.
    ''' </summary>
    Private dierCategorieField As String
    
    Private meldingnummerOorsprongField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private geboortedatumField As String
    
    Private selMoederLandcodeField As String
    
    Private selMoederLevensnummerField As String
    
    Private selMoederWerknummerField As String
    
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    Private dierAliasWerknummerField As String
    
    ''' <summary>
    ''' From here the record describes the processed outcome rather than echoing the request.
    ''' </summary>
    Private dierLandcodeField As String
    
    Private dierLevensnummerField As String
    
    Private dierWerknummerField As String
    
    ''' <summary>
    ''' Result for this newborn. Nothing leaves the element out.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private meldingnummerField As String
    
    ''' <summary>
    ''' The mother's details returned in the result. They are separate from the selMoeder trio that
    ''' was sent, so both sets can be present at once.
    ''' </summary>
    Private moederGeboortedatumField As String
    
    Private moederGeslachtField As String
    
    Private moederHaarkleurField As String
    
    Private moederLandcodeField As String
    
    Private moederLevensnummerField As String
    
    Private moederWerknummerField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selDierLandcode() As String
        Get
            Return Me.selDierLandcodeField
        End Get
        Set
            Me.selDierLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selDierLevensnummer() As String
        Get
            Return Me.selDierLevensnummerField
        End Get
        Set
            Me.selDierLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selDierWerknummer() As String
        Get
            Return Me.selDierWerknummerField
        End Get
        Set
            Me.selDierWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierSoort() As Integer
        Get
            Return Me.dierSoortField
        End Get
        Set
            Me.dierSoortField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same integer-as-string mapping as the request, so a value sent can be echoed back unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingnummerOorsprong() As String
        Get
            Return Me.meldingnummerOorsprongField
        End Get
        Set
            Me.meldingnummerOorsprongField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeslacht() As String
        Get
            Return Me.dierGeslachtField
        End Get
        Set
            Me.dierGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property geboortedatum() As String
        Get
            Return Me.geboortedatumField
        End Get
        Set
            Me.geboortedatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selMoederLandcode() As String
        Get
            Return Me.selMoederLandcodeField
        End Get
        Set
            Me.selMoederLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selMoederLevensnummer() As String
        Get
            Return Me.selMoederLevensnummerField
        End Get
        Set
            Me.selMoederLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property selMoederWerknummer() As String
        Get
            Return Me.selMoederWerknummerField
        End Get
        Set
            Me.selMoederWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasWerknummer() As String
        Get
            Return Me.dierAliasWerknummerField
        End Get
        Set
            Me.dierAliasWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierLandcode() As String
        Get
            Return Me.dierLandcodeField
        End Get
        Set
            Me.dierLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierLevensnummer() As String
        Get
            Return Me.dierLevensnummerField
        End Get
        Set
            Me.dierLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierWerknummer() As String
        Get
            Return Me.dierWerknummerField
        End Get
        Set
            Me.dierWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            Me.verwerkingsresultaatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            Me.meldingnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederGeboortedatum() As String
        Get
            Return Me.moederGeboortedatumField
        End Get
        Set
            Me.moederGeboortedatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederGeslacht() As String
        Get
            Return Me.moederGeslachtField
        End Get
        Set
            Me.moederGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederHaarkleur() As String
        Get
            Return Me.moederHaarkleurField
        End Get
        Set
            Me.moederHaarkleurField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederLandcode() As String
        Get
            Return Me.moederLandcodeField
        End Get
        Set
            Me.moederLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederLevensnummer() As String
        Get
            Return Me.moederLevensnummerField
        End Get
        Set
            Me.moederLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederWerknummer() As String
        Get
            Return Me.moederWerknummerField
        End Get
        Set
            Me.moederWerknummerField = value
        End Set
    End Property
    
    
End Class

''' <summary>
''' Import request record per animal. It inherits the four diergroepsgegevensRequestType elements
''' (dierLandcode, dierLevensnummer, dierSoort, meldingnummerOorsprong) and appends twelve of its
''' own, sixteen elements in base-first order. The base registers this class with XmlInclude, which
''' is what allows it into the aanvoer request's base-typed animal array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class diergegevensImportRequestType
    Inherits diergroepsgegevensRequestType
    
    ''' <summary>
    ''' Birth date as text. The import record keeps it separate from dierKalfdatum.
    ''' </summary>
    Private dierGeboortedatumField As String
    
    Private dierKalfdatumField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private dierHerkomstLandcodeField As String
    
    Private dierOorsprongLandcodeField As String
    
    ''' <summary>
    ''' Original identifier as plain text, passed through unchanged.
    ''' </summary>
    Private dierOorspronkelijkeIdField As String
    
    Private dierPremiestatusField As String
    
    ''' <summary>
    ''' The mother trio here has only landcode and levensnummer. There is no mother werknummer in
    ''' the import request.
    ''' </summary>
    Private moederLandcodeField As String
    
    Private moederLevensnummerField As String
    
    ''' <summary>
    ''' Alias identity with landcode and levensnummer only. dierAliasWerknummer appears only in the
    ''' response record.
    ''' </summary>
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeboortedatum() As String
        Get
            Return Me.dierGeboortedatumField
        End Get
        Set
            Me.dierGeboortedatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierKalfdatum() As String
        Get
            Return Me.dierKalfdatumField
        End Get
        Set
            Me.dierKalfdatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeslacht() As String
        Get
            Return Me.dierGeslachtField
        End Get
        Set
            Me.dierGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHerkomstLandcode() As String
        Get
            Return Me.dierHerkomstLandcodeField
        End Get
        Set
            Me.dierHerkomstLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierOorsprongLandcode() As String
        Get
            Return Me.dierOorsprongLandcodeField
        End Get
        Set
            Me.dierOorsprongLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierOorspronkelijkeId() As String
        Get
            Return Me.dierOorspronkelijkeIdField
        End Get
        Set
            Me.dierOorspronkelijkeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierPremiestatus() As String
        Get
            Return Me.dierPremiestatusField
        End Get
        Set
            Me.dierPremiestatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederLandcode() As String
        Get
            Return Me.moederLandcodeField
        End Get
        Set
            Me.moederLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederLevensnummer() As String
        Get
            Return Me.moederLevensnummerField
        End Get
        Set
            Me.moederLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
        End Set
    End Property
End Class

''' <summary>
''' Import result record per animal. It inherits diergroepsgegevensRequestType rather than a
''' response base, so each serialized result begins with the four inherited elements and then its
''' own twenty. It repeats the twelve request members as its own fields and adds
''' dierAliasWerknummer, dierWerknummer, verwerkingsresultaat, meldingnummer and four mother
''' elements. Because the base registers it with XmlInclude, it can also sit in a base-typed array
''' with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class diergegevensImportResponseType
    Inherits diergroepsgegevensRequestType
    
    Private dierGeboortedatumField As String
    
    Private dierKalfdatumField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private dierHerkomstLandcodeField As String
    
    Private dierOorsprongLandcodeField As String
    
    Private dierOorspronkelijkeIdField As String
    
    Private dierPremiestatusField As String
    
    Private moederLandcodeField As String
    
    Private moederLevensnummerField As String
    
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    ''' <summary>
    ''' Alias werknummer exists only on the result side, completing the alias trio the request sends
    ''' as a pair.
    ''' </summary>
    Private dierAliasWerknummerField As String
    
    Private dierWerknummerField As String
    
    ''' <summary>
    ''' Result of importing this animal. Nothing omits the element.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private meldingnummerField As String
    
    ''' <summary>
    ''' The mother's details returned by processing, alongside the moederLandcode and
    ''' moederLevensnummer echoed from the request.
    ''' </summary>
    Private moederGeboortedatumField As String
    
    Private moederGeslachtField As String
    
    Private moederHaarkleurField As String
    
    Private moederWerknummerField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeboortedatum() As String
        Get
            Return Me.dierGeboortedatumField
        End Get
        Set
            Me.dierGeboortedatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierKalfdatum() As String
        Get
            Return Me.dierKalfdatumField
        End Get
        Set
            Me.dierKalfdatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierGeslacht() As String
        Get
            Return Me.dierGeslachtField
        End Get
        Set
            Me.dierGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierHerkomstLandcode() As String
        Get
            Return Me.dierHerkomstLandcodeField
        End Get
        Set
            Me.dierHerkomstLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierOorsprongLandcode() As String
        Get
            Return Me.dierOorsprongLandcodeField
        End Get
        Set
            Me.dierOorsprongLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierOorspronkelijkeId() As String
        Get
            Return Me.dierOorspronkelijkeIdField
        End Get
        Set
            Me.dierOorspronkelijkeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierPremiestatus() As String
        Get
            Return Me.dierPremiestatusField
        End Get
        Set
            Me.dierPremiestatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederLandcode() As String
        Get
            Return Me.moederLandcodeField
        End Get
        Set
            Me.moederLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederLevensnummer() As String
        Get
            Return Me.moederLevensnummerField
        End Get
        Set
            Me.moederLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierAliasWerknummer() As String
        Get
            Return Me.dierAliasWerknummerField
        End Get
        Set
            Me.dierAliasWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierWerknummer() As String
        Get
            Return Me.dierWerknummerField
        End Get
        Set
            Me.dierWerknummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            Me.verwerkingsresultaatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            Me.meldingnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederGeboortedatum() As String
        Get
            Return Me.moederGeboortedatumField
        End Get
        Set
            Me.moederGeboortedatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederGeslacht() As String
        Get
            Return Me.moederGeslachtField
        End Get
        Set
            Me.moederGeslachtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederHaarkleur() As String
        Get
            Return Me.moederHaarkleurField
        End Get
        Set
            Me.moederHaarkleurField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property moederWerknummer() As String
        Get
            Return Me.moederWerknummerField
        End Get
        Set
            Me.moederWerknummerField = value
        End Set
    End Property
End Class

    ''' <summary>
    ''' Animal record used by both merk transfer requests (Overdracht and Overname). It has four
    ''' elements: dierLandcode, dierLevensnummer, dierWerknummer and dierSoort. It uses the dier
    ''' prefix rather than the sel prefix, so values from sel-based records must be mapped by hand.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensMerkRequestType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Integer without a Specified flag, so it is sent even when unset, as 0.
        ''' </summary>
        Private dierSoortField As Integer

        ''' <summary>
        ''' Element name taken from the property. Changing either changes the other, since they are
        ''' bound by name.
        ''' </summary>
        <XmlElement()> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(value As String)
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(value As String)
                Me.dierWerknummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(value As Integer)
                Me.dierSoortField = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Result record for the merk transfer reports. It repeats the four request elements as its own
    ''' fields, with no inheritance, and adds verwerkingsresultaat and meldingnummer, six elements
    ''' in that order.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensMerkResponseType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private dierSoortField As Integer

        ''' <summary>
        ''' Result for this animal. Callers should test for Nothing before reading it.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        <XmlElement()> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(value As String)
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(value As String)
                Me.dierWerknummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(value As Integer)
                Me.dierSoortField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set(value As String)
                Me.meldingnummerField = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Per-animal merkblokkade request with five elements: the dier trio, dierSoort and
    ''' redenBlokkade. The reason is free text, so no code list is enforced here.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensMerkblokkadeRequestType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private dierSoortField As Integer

        ''' <summary>
        ''' Text reason, sent verbatim. Nothing omits the element, and "" sends an empty one.
        ''' </summary>
        Private redenBlokkadeField As String

        <XmlElement()> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(value As String)
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(value As String)
                Me.dierWerknummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(value As Integer)
                Me.dierSoortField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property redenBlokkade() As String
            Get
                Return Me.redenBlokkadeField
            End Get
            Set(value As String)
                Me.redenBlokkadeField = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Per-animal merkblokkade result. It repeats the five request elements and adds
    ''' verwerkingsresultaat and meldingnummer, seven elements in that order.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensMerkblokkadeResponseType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private dierSoortField As Integer

        Private redenBlokkadeField As String

        ''' <summary>
        ''' Outcome per blocked mark. It may be Nothing if the element was absent.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        <XmlElement()> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(value As String)
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(value As String)
                Me.dierWerknummerField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(value As Integer)
                Me.dierSoortField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property redenBlokkade() As String
            Get
                Return Me.redenBlokkadeField
            End Get
            Set(value As String)
                Me.redenBlokkadeField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <XmlElement()> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set(value As String)
                Me.meldingnummerField = value
            End Set
        End Property


    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergegevensSelRequestType
        
        ''' <summary>
        ''' Selection record used by the afvoer request, with five members: the sel trio, dierSoort
        ''' and meldingnummerOorsprong. Every string is optional on the wire through the Nothing
        ''' rule. dierSoort has no Specified companion in this class, so it is written even when it
        ''' is 0.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' Integer selection criterion, written as 0 when left unset.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Reference to an earlier report number, as text.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergegevensSelResponseType
        
        ''' <summary>
        ''' Selection result record used by the afvoer response. It starts with the five selection
        ''' members from the request layout, then adds the processed identity, verwerkingsresultaat,
        ''' meldingnummer, sex, colour, werknummer and birth date, thirteen members in that order.
        ''' It does not inherit diergegevensSelRequestType, so the echo is a separate copy.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Processed identity, independent of the sel trio above it, so both sets appear in one
        ''' result.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' Outcome for this selected animal. Nothing when the element was absent.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierWerknummerField As String
        
        ''' <summary>
        ''' Capital-D geboorteDatum, as in the other result records.
        ''' </summary>
        Private geboorteDatumField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Per-animal vervangend-merk request with nine elements. The sel trio and dierSoort pick the
    ''' animal, the dierVervangend trio gives the replacement identity, and meldingnummerOorsprong
    ''' and vervangingsdatum follow. The two trios are independent strings, so nothing here checks
    ''' that the replacement differs from the selected identity.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class diergegevensVervangendMerkRequestType

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' Always serialized because it has no Specified flag. An unset value is sent as 0.
        ''' </summary>
        Private dierSoortField As Integer

        ''' <summary>
        ''' First member of the replacement trio. Serialized after dierSoort, in declaration order.
        ''' </summary>
        Private dierVervangendLandcodeField As String

        Private dierVervangendLevensnummerField As String

        Private dierVervangendWerknummerField As String

        Private meldingnummerOorsprongField As String

        ''' <summary>
        ''' Replacement date as text, passed through without any date check.
        ''' </summary>
        Private vervangingsdatumField As String

        <XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierVervangendLandcode() As String
            Get
                Return Me.dierVervangendLandcodeField
            End Get
            Set
                Me.dierVervangendLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierVervangendLevensnummer() As String
            Get
                Return Me.dierVervangendLevensnummerField
            End Get
            Set
                Me.dierVervangendLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierVervangendWerknummer() As String
            Get
                Return Me.dierVervangendWerknummerField
            End Get
            Set
                Me.dierVervangendWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property vervangingsdatum() As String
            Get
                Return Me.vervangingsdatumField
            End Get
            Set
                Me.vervangingsdatumField = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Per-animal vervangend-merk result with sixteen members. It repeats the nine request members
    ''' as its own fields, with no inheritance, then adds verwerkingsresultaat, meldingnummer, the
    ''' processed dier trio, geboorteDatum and dierGeslacht.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class diergegevensVervangendMerkResponseType

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        Private dierSoortField As Integer

        Private dierVervangendLandcodeField As String

        Private dierVervangendLevensnummerField As String

        Private dierVervangendWerknummerField As String

        Private meldingnummerOorsprongField As String

        Private vervangingsdatumField As String

        ''' <summary>
        ''' Result for this replacement. It comes after the echoed request data in the XML.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        ''' <summary>
        ''' Processed identity returned by the service. It is separate from both the sel trio and
        ''' the dierVervangend trio.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private geboorteDatumField As String

        Private dierGeslachtField As String

        <XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierVervangendLandcode() As String
            Get
                Return Me.dierVervangendLandcodeField
            End Get
            Set
                Me.dierVervangendLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierVervangendLevensnummer() As String
            Get
                Return Me.dierVervangendLevensnummerField
            End Get
            Set
                Me.dierVervangendLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierVervangendWerknummer() As String
            Get
                Return Me.dierVervangendWerknummerField
            End Get
            Set
                Me.dierVervangendWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property vervangingsdatum() As String
            Get
                Return Me.vervangingsdatumField
            End Get
            Set
                Me.vervangingsdatumField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property

        <XmlElementAttribute()>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property


    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensImportResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensImportRequestType)),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergroepsgegevensRequestType
        
        ''' <summary>
        ''' Base animal record for group reports, with four elements: dierLandcode,
        ''' dierLevensnummer, dierSoort, meldingnummerOorsprong. The two XmlInclude entries register
        ''' diergegevensImportRequestType and diergegevensImportResponseType. Arrays typed as this
        ''' class, such as the aanvoer request's, can therefore hold those subclasses; each item is
        ''' then written with an xsi:type attribute and read back as the subclass.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' No Specified flag here, so a record written through this type always includes dierSoort.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Optional reference to an earlier report number, dropped when Nothing.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergroepsgegevensResponseType
        
        ''' <summary>
        ''' Result record for group reports, used by the aanvoer response. It has ten members: the
        ''' four base-record elements repeated as its own fields, then verwerkingsresultaat,
        ''' meldingnummer, sex, colour, werknummer and birth date. It has no subclasses and no
        ''' XmlInclude, so only this exact type fits an array of it.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Per-animal outcome. Nothing when the element was absent from the response.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierWerknummerField As String
        
        Private geboorteDatumField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
        
        
    End Class

''' <summary>
''' One missing-report entry returned by the query. It holds thirteen possible elements and three
''' presence flags, for sixteen fields. dierSoort, aantalDieren and transportnummer are value types
''' paired with Specified switches, so each appears only when its flag is True. All the other
''' members are strings that appear only when non-Nothing. dierCategorie is text typed as XML
''' integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class ontbrTransportGegevensType
    
    Private signaleringCodeRedenField As String
    
    Private indOntbrekendeGeboortemeldingField As String
    
    Private signaleringTypeAanleidingField As String
    
    Private berichttypeField As String
    
    Private meldingeenheidTweedePartijField As String
    
    ''' <summary>
    ''' Phone number held as text, so leading zeros and separators are kept.
    ''' </summary>
    Private telefoonMEField As String
    
    ''' <summary>
    ''' Event date as text, without parsing.
    ''' </summary>
    Private gebeurtenisdatumField As String
    
    ''' <summary>
    ''' Diersoort of the entry. With dierSoortFieldSpecified False it is left out, so a missing
    ''' value is not confused with 0.
    ''' </summary>
    Private dierSoortField As Integer
    
    Private dierSoortFieldSpecified As Boolean
    
    ''' <summary>
    ''' Number of animals. Example: aantalDieren = 12 with aantalDierenSpecified True writes
    ''' &lt;aantalDieren&gt;12&lt;/aantalDieren&gt;; with the flag False nothing is written.
    ''' </summary>
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal keeps every digit exactly, so a transport number such as 12345678901 does not lose
    ''' precision the way a floating-point type could. XmlSerializer writes it in invariant culture.
    ''' </summary>
    Private transportnummerField As Decimal
    
    ''' <summary>
    ''' Presence switch for transportnummer. On input it turns True only when the element was
    ''' actually read.
    ''' </summary>
    Private transportnummerFieldSpecified As Boolean
    
    Private dierCategorieField As String
    
    Private groepsgegevensField As String
    
    Private kentekenField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property signaleringCodeReden() As String
        Get
            Return Me.signaleringCodeRedenField
        End Get
        Set
            Me.signaleringCodeRedenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property indOntbrekendeGeboortemelding() As String
        Get
            Return Me.indOntbrekendeGeboortemeldingField
        End Get
        Set
            Me.indOntbrekendeGeboortemeldingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property signaleringTypeAanleiding() As String
        Get
            Return Me.signaleringTypeAanleidingField
        End Get
        Set
            Me.signaleringTypeAanleidingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property berichttype() As String
        Get
            Return Me.berichttypeField
        End Get
        Set
            Me.berichttypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingeenheidTweedePartij() As String
        Get
            Return Me.meldingeenheidTweedePartijField
        End Get
        Set
            Me.meldingeenheidTweedePartijField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property telefoonME() As String
        Get
            Return Me.telefoonMEField
        End Get
        Set
            Me.telefoonMEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property gebeurtenisdatum() As String
        Get
            Return Me.gebeurtenisdatumField
        End Get
        Set
            Me.gebeurtenisdatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property dierSoort() As Integer
        Get
            Return Me.dierSoortField
        End Get
        Set
            Me.dierSoortField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides the flag itself from the XML, while XmlSerializer still uses it to decide
    ''' whether dierSoort is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dierSoortSpecified() As Boolean
        Get
            Return Me.dierSoortFieldSpecified
        End Get
        Set
            Me.dierSoortFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            Me.aantalDierenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenSpecified() As Boolean
        Get
            Return Me.aantalDierenFieldSpecified
        End Get
        Set
            Me.aantalDierenFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportnummer() As Decimal
        Get
            Return Me.transportnummerField
        End Get
        Set
            Me.transportnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transportnummerSpecified() As Boolean
        Get
            Return Me.transportnummerFieldSpecified
        End Get
        Set
            Me.transportnummerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text mapped to xs:integer. For example, "7" goes out as
    ''' &lt;dierCategorie&gt;7&lt;/dierCategorie&gt;, and no numeric conversion is done on the way
    ''' in or out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            Me.groepsgegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property kenteken() As String
        Get
            Return Me.kentekenField
        End Get
        Set
            Me.kentekenField = value
        End Set
    End Property


End Class

''' <summary>
''' Transport block of the aanvoer report, with nine possible elements and three presence flags.
''' aantalDieren, aantalDierenOpBedrijf and transportnummer are value types sent only when their
''' Specified flag is True. The strings (aanvoerdatum, meldingeenheidHerkomst, transKenteken,
''' transTijdstipVertrek, dierCategorie, groepsgegevens) are sent only when non-Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class transportAanvoerGegevensType
    
    ''' <summary>
    ''' Arrival date as text, not validated here.
    ''' </summary>
    Private aanvoerdatumField As String
    
    Private meldingeenheidHerkomstField As String
    
    Private transKentekenField As String
    
    Private transTijdstipVertrekField As String
    
    Private dierCategorieField As String
    
    ''' <summary>
    ''' Animal count. Left out unless aantalDierenFieldSpecified is True, even when set to a
    ''' non-zero value.
    ''' </summary>
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    ''' <summary>
    ''' A second count, with its own independent presence flag. Either count can be sent without the
    ''' other.
    ''' </summary>
    Private aantalDierenOpBedrijfField As Integer
    
    Private aantalDierenOpBedrijfFieldSpecified As Boolean
    
    ''' <summary>
    ''' Exact Decimal transport number. It is only written with transportnummerFieldSpecified True.
    ''' </summary>
    Private transportnummerField As Decimal
    
    Private transportnummerFieldSpecified As Boolean
    
    Private groepsgegevensField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aanvoerdatum() As String
        Get
            Return Me.aanvoerdatumField
        End Get
        Set
            Me.aanvoerdatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property meldingeenheidHerkomst() As String
        Get
            Return Me.meldingeenheidHerkomstField
        End Get
        Set
            Me.meldingeenheidHerkomstField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transKenteken() As String
        Get
            Return Me.transKentekenField
        End Get
        Set
            Me.transKentekenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transTijdstipVertrek() As String
        Get
            Return Me.transTijdstipVertrekField
        End Get
        Set
            Me.transTijdstipVertrekField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String held as XML integer, so the same digit text round-trips unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            Me.aantalDierenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for aantalDieren to be written. After reading, it shows whether the element was
    ''' there.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenSpecified() As Boolean
        Get
            Return Me.aantalDierenFieldSpecified
        End Get
        Set
            Me.aantalDierenFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aantalDierenOpBedrijf() As Integer
        Get
            Return Me.aantalDierenOpBedrijfField
        End Get
        Set
            Me.aantalDierenOpBedrijfField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenOpBedrijfSpecified() As Boolean
        Get
            Return Me.aantalDierenOpBedrijfFieldSpecified
        End Get
        Set
            Me.aantalDierenOpBedrijfFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportnummer() As Decimal
        Get
            Return Me.transportnummerField
        End Get
        Set
            Me.transportnummerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting transportnummer without this flag sends no transport number at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transportnummerSpecified() As Boolean
        Get
            Return Me.transportnummerFieldSpecified
        End Get
        Set
            Me.transportnummerFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            Me.groepsgegevensField = value
        End Set
    End Property
    
    
End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class transportAfvoerGegevensType
        
        ''' <summary>
        ''' Transport block of the afvoer report, with twelve possible elements and four presence
        ''' flags. Besides the aanvoer-style counts and transportnummer, it has carrier
        ''' relatienummer and naam and an Integer expected transport duration with its own Specified
        ''' switch. String members are omitted when Nothing. Each value-type member appears only
        ''' when its flag is True.
        ''' </summary>
        Private afvoerdatumField As String
        
        Private meldingeenheidBestemmingField As String
        
        Private transKentekenField As String
        
        Private transRelatienummerVervoerderField As String
        
        Private transNaamVervoerderField As String
        
        Private transTijdstipVertrekField As String
        
        ''' <summary>
        ''' Expected duration as an Int32. The unit is not stated in this class. It is sent only
        ''' when transVerwachteTransportduurFieldSpecified is True.
        ''' </summary>
        Private transVerwachteTransportduurField As Integer
        
        ''' <summary>
        ''' Presence flag for the expected duration. It defaults to False, so the element is absent
        ''' unless a caller switches it on.
        ''' </summary>
        Private transVerwachteTransportduurFieldSpecified As Boolean
        
        Private dierCategorieField As String
        
        ''' <summary>
        ''' Count of animals, gated by aantalDierenFieldSpecified like the other value-type members.
        ''' </summary>
        Private aantalDierenField As Integer
        
        Private aantalDierenFieldSpecified As Boolean
        
        Private aantalDierenOpBedrijfField As Integer
        
        Private aantalDierenOpBedrijfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Exact Decimal number, gated by its own Specified flag.
        ''' </summary>
        Private transportnummerField As Decimal
        
        Private transportnummerFieldSpecified As Boolean
        
        Private groepsgegevensField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property afvoerdatum() As String
            Get
                Return Me.afvoerdatumField
            End Get
            Set
                Me.afvoerdatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingeenheidBestemming() As String
            Get
                Return Me.meldingeenheidBestemmingField
            End Get
            Set
                Me.meldingeenheidBestemmingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transRelatienummerVervoerder() As String
            Get
                Return Me.transRelatienummerVervoerderField
            End Get
            Set
                Me.transRelatienummerVervoerderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transNaamVervoerder() As String
            Get
                Return Me.transNaamVervoerderField
            End Get
            Set
                Me.transNaamVervoerderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transTijdstipVertrek() As String
            Get
                Return Me.transTijdstipVertrekField
            End Get
            Set
                Me.transTijdstipVertrekField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transVerwachteTransportduur() As Integer
            Get
                Return Me.transVerwachteTransportduurField
            End Get
            Set
                Me.transVerwachteTransportduurField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this Boolean off the wire, while XmlSerializer reads it as the switch
        ''' for transVerwachteTransportduur.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transVerwachteTransportduurSpecified() As Boolean
            Get
                Return Me.transVerwachteTransportduurFieldSpecified
            End Get
            Set
                Me.transVerwachteTransportduurFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property dierCategorie() As String
            Get
                Return Me.dierCategorieField
            End Get
            Set
                Me.dierCategorieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property aantalDieren() As Integer
            Get
                Return Me.aantalDierenField
            End Get
            Set
                Me.aantalDierenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenSpecified() As Boolean
            Get
                Return Me.aantalDierenFieldSpecified
            End Get
            Set
                Me.aantalDierenFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property aantalDierenOpBedrijf() As Integer
            Get
                Return Me.aantalDierenOpBedrijfField
            End Get
            Set
                Me.aantalDierenOpBedrijfField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenOpBedrijfSpecified() As Boolean
            Get
                Return Me.aantalDierenOpBedrijfFieldSpecified
            End Get
            Set
                Me.aantalDierenOpBedrijfFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transportnummer() As Decimal
            Get
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transportnummerSpecified() As Boolean
            Get
                Return Me.transportnummerFieldSpecified
            End Get
            Set
                Me.transportnummerFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property groepsgegevens() As String
            Get
                Return Me.groepsgegevensField
            End Get
            Set
                Me.groepsgegevensField = value
            End Set
        End Property
        
        
    End Class

''' <summary>
''' Transport block of the dood report, with four possible elements: transTijdstipVertrek,
''' dierCategorie, groepsgegevens and aantalDieren. Only aantalDieren is a value type. It is written
''' only while aantalDierenSpecified is True, so a count of 0 can be sent on purpose by setting the
''' flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class transportDoodGegevensType
    
    Private transTijdstipVertrekField As String
    
    Private dierCategorieField As String
    
    Private groepsgegevensField As String
    
    ''' <summary>
    ''' Count sent only with its flag. Example: 0 with the flag True writes
    ''' &lt;aantalDieren&gt;0&lt;/aantalDieren&gt;, while 0 with the flag False writes nothing.
    ''' </summary>
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transTijdstipVertrek() As String
        Get
            Return Me.transTijdstipVertrekField
        End Get
        Set
            Me.transTijdstipVertrekField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element typed xs:integer but stored as text, like dierCategorie elsewhere in this namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            Me.groepsgegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            Me.aantalDierenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenSpecified() As Boolean
        Get
            Return Me.aantalDierenFieldSpecified
        End Get
        Set
            Me.aantalDierenFieldSpecified = value
        End Set
    End Property
    
    
End Class

''' <summary>
''' Transport block of the import report, with eight possible elements and three presence flags. It
''' has importdatum and transKenteken, dierCategorie as integer-typed text, the two animal counts
''' and transportnummer gated by Specified flags, groepsgegevens, and nummerGezondheidscertificaat.
''' Any string left Nothing is omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class transportImportGegevensType
    
    Private importdatumField As String
    
    Private transKentekenField As String
    
    Private dierCategorieField As String
    
    ''' <summary>
    ''' Gated by aantalDierenFieldSpecified. Without the flag, no count is sent even when the value
    ''' is non-zero.
    ''' </summary>
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    Private aantalDierenOpBedrijfField As Integer
    
    Private aantalDierenOpBedrijfFieldSpecified As Boolean
    
    Private transportnummerField As Decimal
    
    Private transportnummerFieldSpecified As Boolean
    
    Private groepsgegevensField As String
    
    ''' <summary>
    ''' Certificate number as text, so its exact characters are kept.
    ''' </summary>
    Private nummerGezondheidscertificaatField As String
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property importdatum() As String
        Get
            Return Me.importdatumField
        End Get
        Set
            Me.importdatumField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transKenteken() As String
        Get
            Return Me.transKentekenField
        End Get
        Set
            Me.transKentekenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            Me.aantalDierenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenSpecified() As Boolean
        Get
            Return Me.aantalDierenFieldSpecified
        End Get
        Set
            Me.aantalDierenFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property aantalDierenOpBedrijf() As Integer
        Get
            Return Me.aantalDierenOpBedrijfField
        End Get
        Set
            Me.aantalDierenOpBedrijfField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenOpBedrijfSpecified() As Boolean
        Get
            Return Me.aantalDierenOpBedrijfFieldSpecified
        End Get
        Set
            Me.aantalDierenOpBedrijfFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal number written only while transportnummerSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportnummer() As Decimal
        Get
            Return Me.transportnummerField
        End Get
        Set
            Me.transportnummerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transportnummerSpecified() As Boolean
        Get
            Return Me.transportnummerFieldSpecified
        End Get
        Set
            Me.transportnummerFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            Me.groepsgegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property nummerGezondheidscertificaat() As String
        Get
            Return Me.nummerGezondheidscertificaatField
        End Get
        Set
            Me.nummerGezondheidscertificaatField = value
        End Set
    End Property
    
    
End Class

    ''' <summary>
    ''' Transport block of the overdracht report with a single element, relatienummerAcceptant.
    ''' Assigning Nothing gives an empty transportOverdrachtGegevens element, while leaving the
    ''' whole block Nothing omits it.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class transportOverdrachtGegevensType

        ''' <summary>
        ''' The only member of this block. It is kept as text, so leading zeros survive.
        ''' </summary>
        Private relatienummerAcceptantField As String

        <XmlElement()> _
        Public Property relatienummerAcceptant() As String
            Get
                Return Me.relatienummerAcceptantField
            End Get
            Set(value As String)
                Me.relatienummerAcceptantField = value
            End Set
        End Property


    End Class

''' <summary>
''' Response for a combined import-and-export report. It has the common header, one
''' transportCombiImportExportGegevens block holding importdatum and nummerGezondheidscertificaat,
''' and a list of diergegevensCombiImportExportResponse results of twelve elements each. It is
''' registered with XmlInclude on vastleggenMeldingType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
Public Class vastleggenCombiImportExportMeldingResponseType
    Inherits vastleggenMeldingType
    
    ''' <summary>
    ''' Two-field transport block. Nothing omits it entirely.
    ''' </summary>
    Private transportCombiImportExportGegevensField As transportCombiImportExportGegevensType
    
    ''' <summary>
    ''' Per-animal results, written as repeated &lt;diergegevensCombiImportExportResponse&gt;
    ''' elements and possibly Nothing when none were returned.
    ''' </summary>
    Private diergegevensCombiImportExportResponseField() As diergegevensCombiImportExportResponseType
    
    <System.Xml.Serialization.XmlElementAttribute()>  _
    Public Property transportCombiImportExportGegevens() As transportCombiImportExportGegevensType
        Get
            Return Me.transportCombiImportExportGegevensField
        End Get
        Set
            Me.transportCombiImportExportGegevensField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportExportResponse")>  _
    Public Property diergegevensCombiImportExportResponse() As diergegevensCombiImportExportResponseType()
        Get
            Return Me.diergegevensCombiImportExportResponseField
        End Get
        Set
            Me.diergegevensCombiImportExportResponseField = value
        End Set
    End Property
End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class vastleggenOvernameMerkenRequestType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Overname report request. The four-element merk header is followed by a
        ''' transportOvernameGegevens block holding one relatienummerOverdrager element, then
        ''' diergegevensMerkRequest entries. Its structure matches the Overdracht request except for
        ''' the transport block type.
        ''' </summary>
        Private transportOvernameGegevensField As transportOvernameGegevensType
        
        ''' <summary>
        ''' Same animal record as the Overdracht request, so one array can be built for either
        ''' report.
        ''' </summary>
        Private diergegevensMerkRequestField() As diergegevensMerkRequestType
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transportOvernameGegevens() As transportOvernameGegevensType
            Get
                Return Me.transportOvernameGegevensField
            End Get
            Set
                Me.transportOvernameGegevensField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items become repeated &lt;diergegevensMerkRequest&gt; elements after the transport
        ''' block.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkRequest")>  _
        Public Property diergegevensMerkRequest() As diergegevensMerkRequestType()
            Get
                Return Me.diergegevensMerkRequestField
            End Get
            Set
                Me.diergegevensMerkRequestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class vastleggenOvernameMerkenResponseType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' Response to the overname report: the merk header, the overname transport block and
        ''' diergegevensMerkResponse results. These are the same result records as the Overdracht
        ''' response.
        ''' </summary>
        Private transportOvernameGegevensField As transportOvernameGegevensType
        
        ''' <summary>
        ''' Per-animal results. Test for Nothing before iterating.
        ''' </summary>
        Private diergegevensMerkResponseField() As diergegevensMerkResponseType
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property transportOvernameGegevens() As transportOvernameGegevensType
            Get
                Return Me.transportOvernameGegevensField
            End Get
            Set
                Me.transportOvernameGegevensField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkResponse")>  _
        Public Property diergegevensMerkResponse() As diergegevensMerkResponseType()
            Get
                Return Me.diergegevensMerkResponseField
            End Get
            Set
                Me.diergegevensMerkResponseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Per-animal result of the combined import-export report, with twelve elements. It has no base
    ''' class: dierLandcode, dierLevensnummer, dierSoort, exportdatum, origin and destination
    ''' landcodes, verwerkingsresultaat, meldingnummer, birth date, colour, sex and werknummer,
    ''' written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class diergegevensCombiImportExportResponseType
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' Integer without a Specified flag, so it is always written, 0 if never assigned.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Export date as text, passed through unchanged.
        ''' </summary>
        Private exportdatumField As String
        
        Private dierHerkomstLandcodeField As String
        
        Private dierBestemmingLandcodeField As String
        
        ''' <summary>
        ''' Outcome per animal. Nothing when the element was absent.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        Private dierWerknummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property exportdatum() As String
            Get
                Return Me.exportdatumField
            End Get
            Set
                Me.exportdatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set
                Me.dierBestemmingLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Transport block of the combined import-export report with two string elements. Each is
    ''' dropped when Nothing, so an instance with both unset serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class transportCombiImportExportGegevensType
        
        Private importdatumField As String
        
        ''' <summary>
        ''' Certificate number as text, mirroring the member of the same name in
        ''' transportImportGegevensType.
        ''' </summary>
        Private nummerGezondheidscertificaatField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property importdatum() As String
            Get
                Return Me.importdatumField
            End Get
            Set
                Me.importdatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                Me.nummerGezondheidscertificaatField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Transport block of the overname report with one element, relatienummerOverdrager. It is the
    ''' counterpart of the overdracht block, which carries relatienummerAcceptant instead.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class transportOvernameGegevensType

        ''' <summary>
        ''' Sole member of this block. Text, omitted when Nothing.
        ''' </summary>
        Private relatienummerOverdragerField As String

        <XmlElement()> _
        Public Property relatienummerOverdrager() As String
            Get
                Return Me.relatienummerOverdragerField
            End Get
            Set(value As String)
                Me.relatienummerOverdragerField = value
            End Set
        End Property


    End Class

End Namespace
