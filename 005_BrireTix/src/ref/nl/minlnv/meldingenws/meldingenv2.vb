' Holds the XML-serializable data classes for the meldingen_v2_0 message types: batch melding
' headers, per-record request classes, the response classes derived from them, and two transport
' detail records. Every class is a plain holder whose properties read and write one private
' backing field, so all behaviour sits in the XmlSerializer attributes. Those attributes set
' element names, nil handling, element order and which derived types may stand in for a base type.
' Response classes inherit their request class, so a serialized response repeats the inherited
' request elements first and then adds its own result elements such as verwerkingsresultaat and
' meldingnummer. Batch classes derive from vastleggenMeldingZonderHerstelType for their header and
' carry arrays of records, written as repeated sibling elements.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization


Namespace ref.nl.minlnv.meldingenws

    ''' <summary>
    ''' Per-record result for the DoodGeborenDier melding, carried in the array of
    ''' vastleggenDoodGeborenDierMeldingResponseType. The serializer writes the inherited
    ''' diergegevensDoodGeborenDierRequestType elements before the ones declared here.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them, and
    ''' DesignerCategory code keeps the class from opening in the visual designer; every class below
    ''' repeats both attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensDoodGeborenDierResponseType
        Inherits diergegevensDoodGeborenDierRequestType

        ''' <summary>
        ''' Each property in this class reads and writes exactly one of these private fields, with
        ''' no check or conversion on get or set. Any string, including Nothing or an empty one, is
        ''' stored and serialized exactly as the caller set it.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private geboorteDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' IsNullable makes a Nothing value come out as an empty element marked xsi:nil="true"
        ''' instead of being dropped. The receiver can then tell an explicit nil from a missing
        ''' element. The same holds for every IsNullable property in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' This is the only property in the class without IsNullable, so the serializer never
        ''' writes an xsi:nil marker for verwerkingsresultaat.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' The date is kept as a plain String, so the text passes through unchanged in both
        ''' directions. Its format is whatever the caller puts in, and no date parsing or range
        ''' check takes place in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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
    ''' Header shared by the batch melding classes, which inherit these four fields. The five
    ''' XmlInclude entries register those subclasses with the serializer. A value declared as this
    ''' base type but holding one of them is then written with an xsi:type naming the subclass and
    ''' read back as that subclass. A new subclass that must travel through this base type needs its
    ''' own XmlInclude here, or the serializer rejects it as an unexpected type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenTijdelijkMerkResponseType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenTijdelijkMerkRequestType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportSlachtMeldingRequestType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodGeborenDierMeldingResponseType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodGeborenDierMeldingRequestType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenMeldingZonderHerstelType

        ''' <summary>
        ''' None of the four header properties has IsNullable, so a header string left as Nothing
        ''' produces no element at all, not a nil element.
        ''' </summary>
        Private requestIDField As String

        Private relatienummerHouderField As String

        Private meldingeenheidField As String

        Private actieField As String

        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property

        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property

        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property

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
    ''' Response side of the TijdelijkMerk batch: it has the inherited header plus one array of
    ''' per-record results. It has no fields of its own beyond that array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenTijdelijkMerkResponseType
        Inherits vastleggenMeldingZonderHerstelType

        Private diergegevensTijdelijkMerkResponseField() As diergegevensTijdelijkMerkResponseType

        ''' <summary>
        ''' Naming the element on an array property makes the serializer flatten it. Each entry
        ''' becomes its own diergegevensTijdelijkMerkResponse element directly under the message,
        ''' with no wrapping list element. For example, an array of three entries gives three
        ''' sibling elements, while Nothing or an empty array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensTijdelijkMerkResponse")> _
        Public Property diergegevensTijdelijkMerkResponse() As diergegevensTijdelijkMerkResponseType()
            Get
                Return Me.diergegevensTijdelijkMerkResponseField
            End Get
            Set
                Me.diergegevensTijdelijkMerkResponseField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenTijdelijkMerkRequestType
        Inherits vastleggenMeldingZonderHerstelType

        Private diergegevensTijdelijkMerkRequestField() As diergegevensTijdelijkMerkRequestType

        ''' <summary>
        ''' Same flattening as the response. On reading, each repeated
        ''' diergegevensTijdelijkMerkRequest element is collected into this array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensTijdelijkMerkRequest")> _
        Public Property diergegevensTijdelijkMerkRequest() As diergegevensTijdelijkMerkRequestType()
            Get
                Return Me.diergegevensTijdelijkMerkRequestField
            End Get
            Set
                Me.diergegevensTijdelijkMerkRequestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CombiImportSlacht batch request: one transport block for the whole melding, next to an array
    ''' of per-record requests that each carry their own slachtdatum and dierHerkomstLandcode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenCombiImportSlachtMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType

        Private transportCombiImportSlachtGegevensField As transportCombiImportSlachtGegevensType

        Private diergegevensCombiImportSlachtRequestField() As diergegevensCombiImportSlachtRequestType

        ''' <summary>
        ''' Written as one nested element named after the property. It has no IsNullable, so leaving
        ''' it Nothing omits the transport element.
        ''' </summary>
        Public Property transportCombiImportSlachtGegevens() As transportCombiImportSlachtGegevensType
            Get
                Return Me.transportCombiImportSlachtGegevensField
            End Get
            Set
                Me.transportCombiImportSlachtGegevensField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened like the other record arrays: an array of two records gives two
        ''' diergegevensCombiImportSlachtRequest siblings. Because of the XmlInclude on the request
        ''' class, an entry may also be a diergegevensCombiImportSlachtResponseType instance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportSlachtRequest")> _
        Public Property diergegevensCombiImportSlachtRequest() As diergegevensCombiImportSlachtRequestType()
            Get
                Return Me.diergegevensCombiImportSlachtRequestField
            End Get
            Set
                Me.diergegevensCombiImportSlachtRequestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Transport details for the CombiImportSlacht batch. Both values are strings that pass through
    ''' without parsing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class transportCombiImportSlachtGegevensType

        Private importdatumField As String

        Private nummerGezondheidscertificaatField As String

        ''' <summary>
        ''' importdatum has no IsNullable while nummerGezondheidscertificaat has it, so when both
        ''' are Nothing only the certificate number appears, as a nil element, and importdatum is
        ''' absent.
        ''' </summary>
        Public Property importdatum() As String
            Get
                Return Me.importdatumField
            End Get
            Set
                Me.importdatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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
    ''' Per-record CombiImportSlacht request. It inherits dierLandcode, dierLevensnummer and
    ''' dierSoort and adds slachtdatum and dierHerkomstLandcode after them. Its XmlInclude lets a
    ''' member declared as this class carry the response subclass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensCombiImportSlachtResponseType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensCombiImportSlachtRequestType
        Inherits diergegevensRequestZonderHerstelType

        Private slachtdatumField As String

        Private dierHerkomstLandcodeField As String

        ''' <summary>
        ''' slachtdatum is nillable but dierHerkomstLandcode below is not. So an unset slachtdatum
        ''' comes out as a nil element, while an unset dierHerkomstLandcode is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
            End Set
        End Property

        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of the CombiImportSlacht record chain. It lists both the direct child and the
    ''' grandchild in XmlInclude, because the serializer needs every subclass that may show up where
    ''' this type is declared, not only the direct ones.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensCombiImportSlachtRequestType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensCombiImportSlachtResponseType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensRequestZonderHerstelType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        ''' <summary>
        ''' dierSoort is a plain Integer, which has no nil form. It is written even when never set,
        ''' as 0, so a receiver cannot tell an unset value from a real 0.
        ''' </summary>
        Private dierSoortField As Integer

        ''' <summary>
        ''' Unlike the same-named properties in diergegevensRequestType, these two strings carry no
        ''' IsNullable. Nothing therefore leaves the element out rather than writing it as nil.
        ''' </summary>
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Third level of its chain, so its XML has the three base elements first, then slachtdatum and
    ''' dierHerkomstLandcode, then the six result elements declared here: eleven in total.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensCombiImportSlachtResponseType
        Inherits diergegevensCombiImportSlachtRequestType

        ''' <summary>
        ''' The result fields below are new members, not overrides. None of their names occurs in
        ''' either base class, so nothing is hidden and each maps to its own element.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private geboorteDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        Private dierWerknummerField As String

        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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
    ''' Response side of the DoodGeborenDier batch. Like the other batch classes, it adds only one
    ''' flattened record array to the inherited header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenDoodGeborenDierMeldingResponseType
        Inherits vastleggenMeldingZonderHerstelType

        Private diergegevensDoodGeborenDierResponseField() As diergegevensDoodGeborenDierResponseType

        ''' <summary>
        ''' Each diergegevensDoodGeborenDierResponseType entry becomes one
        ''' diergegevensDoodGeborenDierResponse element under the message, and Nothing yields no
        ''' record elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodGeborenDierResponse")> _
        Public Property diergegevensDoodGeborenDierResponse() As diergegevensDoodGeborenDierResponseType()
            Get
                Return Me.diergegevensDoodGeborenDierResponseField
            End Get
            Set
                Me.diergegevensDoodGeborenDierResponseField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class vastleggenDoodGeborenDierMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType

        Private diergegevensDoodGeborenDierRequestField() As diergegevensDoodGeborenDierRequestType

        ''' <summary>
        ''' Request records are gathered from, or written as, repeated
        ''' diergegevensDoodGeborenDierRequest elements, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodGeborenDierRequest")> _
        Public Property diergegevensDoodGeborenDierRequest() As diergegevensDoodGeborenDierRequestType()
            Get
                Return Me.diergegevensDoodGeborenDierRequestField
            End Get
            Set
                Me.diergegevensDoodGeborenDierRequestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of the slaughter and general per-record chain, with explicit Order values 0 to 4 on all
    ''' five elements. Once one public member of a class has an Order, the serializer requires one
    ''' on every member of that class. A property added here therefore needs Order:=5, or building
    ''' the serializer fails. The three XmlInclude entries cover the direct and indirect subclasses
    ''' that may stand in for this type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensSlachtRequestType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensSlachtResponseType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensResponseType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensRequestType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private dierSoortField As Integer

        Private meldingnummerOorsprongField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Only dierSoort lacks IsNullable, because an Integer cannot be nil. It is serialized as 0
        ''' when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property

        ''' <summary>
        ''' meldingnummerOorsprong is the last element of the base sequence, so in every subclass it
        ''' comes just before the first element the subclass declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)> _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Order starts again at 0 here because the serializer writes all base-class elements before
    ''' any subclass element. The resulting sequence is dierLandcode, dierLevensnummer,
    ''' dierWerknummer, dierSoort, meldingnummerOorsprong, and then slachtdatum.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensSlachtResponseType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensSlachtRequestType
        Inherits diergegevensRequestType

        Private slachtdatumField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Third level of the slaughter chain, with numbering again starting at 0. The full element
    ''' sequence is the five base elements, slachtdatum, then verwerkingsresultaat, meldingnummer,
    ''' geboorteDatum, dierHaarkleur and dierGeslacht: eleven elements. It declares no
    ''' dierWerknummer because the one inherited from diergegevensRequestType already serves.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensSlachtResponseType
        Inherits diergegevensSlachtRequestType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private geboorteDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        ''' <summary>
        ''' verwerkingsresultaat has Order 0 but no IsNullable, so it gets no nil marker. Every
        ''' other member of this class is nillable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)> _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)> _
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
    ''' Result record built directly on diergegevensRequestType, with no slachtdatum. Its own
    ''' elements follow meldingnummerOorsprong in the order verwerkingsresultaat, meldingnummer,
    ''' dierGeslacht, dierHaarkleur, dierWerknummer, geboorteDatum, which differs from the slaughter
    ''' response, where dierHaarkleur comes before dierGeslacht.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensResponseType
        Inherits diergegevensRequestType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private dierGeslachtField As String

        Private dierHaarkleurField As String

        ''' <summary>
        ''' Backing field for dierWerknummer1, which is distinct from the inherited dierWerknummer
        ''' field and holds its own value.
        ''' </summary>
        Private dierWerknummer1Field As String

        Private geboorteDatumField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)> _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        ''' <summary>
        ''' The property name differs so that it does not clash with the inherited dierWerknummer
        ''' property. The attribute still maps it to the element name dierWerknummer, so the
        ''' serialized record has two dierWerknummer elements: the base one after dierLevensnummer
        ''' and this one after dierHaarkleur, each bound to a different property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierWerknummer", IsNullable:=True, Order:=4)> _
        Public Property dierWerknummer1() As String
            Get
                Return Me.dierWerknummer1Field
            End Get
            Set
                Me.dierWerknummer1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)> _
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
    ''' Noodslacht per-record request. It has no base class and no Order values, and it identifies
    ''' the record through the sel-prefixed fields. Its XmlInclude allows the response subclass
    ''' wherever this type is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensNoodslachtResponseType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensNoodslachtRequestType

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' dierSoort is again a non-nullable Integer that is written as 0 when unset, while the
        ''' sel-prefixed strings around it become nil elements when Nothing.
        ''' </summary>
        Private dierSoortField As Integer

        Private meldingnummerOorsprongField As String

        Private slachtdatumField As String

        Private meldingeenheidNoodslachtField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property

        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property

        ''' <summary>
        ''' slachtdatum and meldingeenheidNoodslacht have no IsNullable, so leaving either as
        ''' Nothing omits its element entirely.
        ''' </summary>
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
            End Set
        End Property

        Public Property meldingeenheidNoodslacht() As String
            Get
                Return Me.meldingeenheidNoodslachtField
            End Get
            Set
                Me.meldingeenheidNoodslachtField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The Noodslacht result adds dierLandcode, dierLevensnummer and dierWerknummer beside the
    ''' inherited selDierLandcode, selDierLevensnummer and selDierWerknummer. The names differ, so
    ''' nothing is hidden, and a response carries both sets, each in its own element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensNoodslachtResponseType
        Inherits diergegevensNoodslachtRequestType

        ''' <summary>
        ''' These backing fields belong only to the subclass. Setting dierLandcode leaves the
        ''' inherited selDierLandcode unchanged, and the reverse also holds.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private geboorteDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        Private dierWerknummerField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' verwerkingsresultaat is the only result property here without IsNullable, matching the
        ''' other response classes in this file.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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
    ''' Export per-record request, shaped like the Noodslacht request minus slachtdatum and
    ''' meldingeenheidNoodslacht. It likewise has no base class and no Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensExportResponseType)), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensExportRequestType

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        Private dierSoortField As Integer

        Private meldingnummerOorsprongField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' dierSoort has no nil form and is written as 0 when left unset, so callers must set it
        ''' for every record.
        ''' </summary>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Export result, mirroring the Noodslacht result member for member. The dier-prefixed fields
    ''' sit beside the inherited sel-prefixed ones, and all result strings except
    ''' verwerkingsresultaat are nillable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class diergegevensExportResponseType
        Inherits diergegevensExportRequestType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private geboorteDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        Private dierWerknummerField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property

        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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
    ''' Transport details for export. It has no base class and no XmlInclude, so the serializer
    ''' handles only this exact type for it. Most members are nillable, and numeric members use
    ''' Nullable so that an absent value can be expressed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v2_0")> _
    Public Class transportExportGegevensType

        Private afvoerdatumField As String

        Private transKentekenField As String

        Private transRelatienummerVervoerderField As String

        Private transNaamVervoerderField As String

        Private transTijdstipVertrekField As String

        ''' <summary>
        ''' Nullable(Of Integer) with IsNullable lets the number be missing. When HasValue is False
        ''' the element is written as nil, and a nil element reads back as Nothing rather than 0,
        ''' unlike the plain Integer dierSoort in the record classes.
        ''' </summary>
        Private transVerwachteTransportduurField As System.Nullable(Of Integer)

        Private dierCategorieField As String

        Private aantalDierenField As System.Nullable(Of Integer)

        Private aantalDierenOpBedrijfField As System.Nullable(Of Integer)

        ''' <summary>
        ''' transportnummer is a Nullable Decimal rather than an Integer. Nothing produces a nil
        ''' element, and a set value is written in the serializer's decimal text form.
        ''' </summary>
        Private transportnummerField As System.Nullable(Of Decimal)

        Private groepsgegevensField As String

        Private dierBestemmingLandcodeField As String

        Private nummerGezondheidscertificaatField As String

        ''' <summary>
        ''' afvoerdatum is the only property of this class without IsNullable, so an unset
        ''' afvoerdatum is omitted instead of sent as nil.
        ''' </summary>
        Public Property afvoerdatum() As String
            Get
                Return Me.afvoerdatumField
            End Get
            Set
                Me.afvoerdatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transRelatienummerVervoerder() As String
            Get
                Return Me.transRelatienummerVervoerderField
            End Get
            Set
                Me.transRelatienummerVervoerderField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transNaamVervoerder() As String
            Get
                Return Me.transNaamVervoerderField
            End Get
            Set
                Me.transNaamVervoerderField = value
            End Set
        End Property

        ''' <summary>
        ''' The departure time stays a raw String like the dates elsewhere in this file, with no
        ''' parsing or format check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transTijdstipVertrek() As String
            Get
                Return Me.transTijdstipVertrekField
            End Get
            Set
                Me.transTijdstipVertrekField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transVerwachteTransportduur() As System.Nullable(Of Integer)
            Get
                Return Me.transVerwachteTransportduurField
            End Get
            Set
                Me.transVerwachteTransportduurField = value
            End Set
        End Property

        ''' <summary>
        ''' dierCategorie is held as a String but declared with DataType integer. The schema type is
        ''' then xs:integer while the value keeps its exact digits, with no conversion to a
        ''' fixed-size CLR number and so no overflow on long values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property dierCategorie() As String
            Get
                Return Me.dierCategorieField
            End Get
            Set
                Me.dierCategorieField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property aantalDieren() As System.Nullable(Of Integer)
            Get
                Return Me.aantalDierenField
            End Get
            Set
                Me.aantalDierenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property aantalDierenOpBedrijf() As System.Nullable(Of Integer)
            Get
                Return Me.aantalDierenOpBedrijfField
            End Get
            Set
                Me.aantalDierenOpBedrijfField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transportnummer() As System.Nullable(Of Decimal)
            Get
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' groepsgegevens and the destination land code are passed through as opaque nillable
        ''' strings, and this class does not interpret their content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property groepsgegevens() As String
            Get
                Return Me.groepsgegevensField
            End Get
            Set
                Me.groepsgegevensField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set
                Me.dierBestemmingLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                Me.nummerGezondheidscertificaatField = value
            End Set
        End Property
    End Class

End Namespace
