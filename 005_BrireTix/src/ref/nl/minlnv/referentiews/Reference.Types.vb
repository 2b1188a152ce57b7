Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.referentiews

    ''' <summary>
    ''' Request message for the EUlanden lookup. The XmlInclude attribute tells XmlSerializer about
    ''' EUlandenResponseType, so a value declared as this base type can still be written or read as
    ''' the derived type, marked with xsi:type. All types in this namespace use the same schema
    ''' namespace, so their elements match on namespace as well as name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EUlandenResponseType))>  _
    Public Class EUlandenRequestType
        
        ''' <summary>
        ''' Holds the caller's correlation text. A null value leaves the requestID element out of
        ''' the XML, because the element is not declared nullable.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Value-type filter that defaults to 0. A 0 here cannot be told apart from "not set",
        ''' which is why the separate Specified flag decides whether it goes on the wire.
        ''' </summary>
        Private selDierSoortField As Integer
        
        ''' <summary>
        ''' Backing store for selDierSoortSpecified. It starts as False, so a new request sends no
        ''' animal-type filter until a caller sets the flag.
        ''' </summary>
        Private selDierSoortFieldSpecified As Boolean
        
        ''' <summary>
        ''' requestID comes first in the serialized request because XmlSerializer writes elements in
        ''' member order. A derived response writes this and selDierSoort before its own elements.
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
        
        ''' <summary>
        ''' XmlSerializer pairs this property with selDierSoortSpecified by the Name plus Specified
        ''' naming rule. The element is written only while that flag is True. For example, setting
        ''' selDierSoort = 3 and leaving the flag False sends no selDierSoort element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierSoort() As Integer
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it is only a switch the serializer
        ''' reads. On deserialization the serializer sets it True when a selDierSoort element was
        ''' present, so callers can tell an absent value from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property selDierSoortSpecified() As Boolean
            Get
                Return Me.selDierSoortFieldSpecified
            End Get
            Set
                Me.selDierSoortFieldSpecified = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Response for the EUlanden lookup. Because it inherits the request type, a serialized
    ''' response starts with requestID and, if flagged, selDierSoort, followed by zero or more
    ''' euLand elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class EUlandenResponseType
        Inherits EUlandenRequestType
        
        ''' <summary>
        ''' Null until assigned or until the serializer fills it from euLand elements. Readers of
        ''' euLand should allow for Nothing as well as an empty array.
        ''' </summary>
        Private euLandField() As EUlandenType
        
        ''' <summary>
        ''' With an element name and an array type, each item becomes its own euLand element
        ''' directly under the response, with no wrapping list element. Both a null array and an
        ''' empty array produce no euLand elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("euLand")>  _
        Public Property euLand() As EUlandenType()
            Get
                ' Returns the stored array itself, not a copy, so changing an item through the
                ' returned array changes this response.
                Return Me.euLandField
            End Get
            Set
                Me.euLandField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(destructorsResponseType))>  _
    Partial Public Class destructorsRequestType
        
        ''' <summary>
        ''' Correlation text for the destructors request. It is kept separate from the other request
        ''' types; the request classes share no base class.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Animal-type filter for destructors. Like the EUlanden request, it is sent only when
        ''' selDierSoortSpecified is True.
        ''' </summary>
        Private selDierSoortField As Integer
        
        ''' <summary>
        ''' False by default, so a fresh destructors request carries no filter element.
        ''' </summary>
        Private selDierSoortFieldSpecified As Boolean
        
        ''' <summary>
        ''' First element of the destructors request, and also of any destructorsResponseType that
        ''' inherits it.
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
        
        ''' <summary>
        ''' Written only when selDierSoortSpecified is True, because the serializer pairs the two by
        ''' name. The integer value alone never makes the element appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierSoort() As Integer
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True by the caller before sending, or the filter is silently dropped.
        ''' XmlIgnore keeps this flag out of the XML itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property selDierSoortSpecified() As Boolean
            Get
                Return Me.selDierSoortFieldSpecified
            End Get
            Set
                Me.selDierSoortFieldSpecified = value
            End Set
        End Property
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class destructorsResponseType
        Inherits destructorsRequestType
        
        ''' <summary>
        ''' Array of destructor records taken from the response. It stays Nothing until set, so
        ''' callers should check before indexing.
        ''' </summary>
        Private destructorField() As destructorsType
        
        ''' <summary>
        ''' Each destructorsType item is written as a repeated destructor element directly under the
        ''' response. The element name differs from the property's type name, so renaming this
        ''' attribute would break matching with the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("destructor")>  _
        Public Property destructor() As destructorsType()
            Get
                ' Hands back the same array instance that is stored, so changes made through the
                ' returned array change this response.
                Return Me.destructorField
            End Get
            Set
                Me.destructorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response for the diersoorten lookup. It inherits whatever request members
    ''' diersoortenRequestType declares, and those are serialized ahead of its diersoorten elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class diersoortenResponseType
        Inherits diersoortenRequestType
        
        ''' <summary>
        ''' Holds the animal-type records; it is Nothing when the response has not been filled.
        ''' </summary>
        Private diersoortenField() As diersoortenType
        
        ''' <summary>
        ''' Items are written as repeated diersoorten elements with no wrapper. The element name
        ''' here is plural, unlike the singular names used by the other responses, and it must match
        ''' the incoming XML exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diersoorten")>  _
        Public Property diersoorten() As diersoortenType()
            Get
                Return Me.diersoortenField
            End Get
            Set
                Me.diersoortenField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(domeinenResponseType))>  _
    Partial Public Class domeinenRequestType
        
        ''' <summary>
        ''' Correlation text for the domain request. A null value omits the element.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Domain-code filter kept as a string, so no Specified flag is needed. A null value simply
        ''' leaves the selDomeincode element out, while an empty string is still written as an empty
        ''' element.
        ''' </summary>
        Private selDomeincodeField As String
        
        ''' <summary>
        ''' Serialized first, ahead of selDomeincode, because of member order.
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
        
        ''' <summary>
        ''' The filter goes on the wire whenever it is not Nothing. Unlike the integer filters,
        ''' there is no separate switch to forget.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDomeincode() As String
            Get
                Return Me.selDomeincodeField
            End Get
            Set
                Me.selDomeincodeField = value
            End Set
        End Property
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class domeinenResponseType
        Inherits domeinenRequestType
        
        ''' <summary>
        ''' Domain records returned by the service. Nothing until the response has been filled.
        ''' </summary>
        Private domeinField() As domeinType
        
        ''' <summary>
        ''' Each domeinType item is written as a domein element directly under the response. These
        ''' follow the inherited requestID and selDomeincode elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("domein")>  _
        Public Property domein() As domeinType()
            Get
                Return Me.domeinField
            End Get
            Set
                Me.domeinField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for the haarkleuren lookup. It carries only requestID, so no filter can be sent
    ''' through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(haarkleurenResponseType))>  _
    Public Class haarkleurenRequestType
        
        ''' <summary>
        ''' Only data member of the request. It is echoed in the response's XML shape because the
        ''' response inherits it.
        ''' </summary>
        Private requestIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Response for haarkleuren: the inherited requestID element followed by zero or more haarkleur
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class haarkleurenResponseType
        Inherits haarkleurenRequestType
        
        ''' <summary>
        ''' Hair-colour records, each carrying its own optional dierSoort. Nothing until set.
        ''' </summary>
        Private haarkleurField() As haarkleurenType
        
        ''' <summary>
        ''' Element name haarkleur (singular) for each item, with no wrapping element. Null and
        ''' empty arrays both serialize to no items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("haarkleur")>  _
        Public Property haarkleur() As haarkleurenType()
            Get
                Return Me.haarkleurField
            End Get
            Set
                Me.haarkleurField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for the landen lookup. It only carries requestID and has no selection fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(landenResponseType))>  _
    Public Class landenRequestType
        
        ''' <summary>
        ''' Correlation text. It is the only value this request sends.
        ''' </summary>
        Private requestIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Response for landen: requestID followed by repeated land elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class landenResponseType
        Inherits landenRequestType
        
        ''' <summary>
        ''' Country records. The array reference is stored as given, without copying.
        ''' </summary>
        Private landField() As landenType
        
        ''' <summary>
        ''' Maps each landenType item to a land element directly under the response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("land")>  _
        Public Property land() As landenType()
            Get
                Return Me.landField
            End Get
            Set
                Me.landField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vlagsoortenResponseType))>  _
    Partial Public Class vlagsoortenRequestType
        
        ''' <summary>
        ''' Only field of the vlagsoorten request, so the request selects nothing beyond its
        ''' identifier.
        ''' </summary>
        Private requestIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class vlagsoortenResponseType
        Inherits vlagsoortenRequestType
        
        ''' <summary>
        ''' Flag-type records with their nested measures. Nothing until filled.
        ''' </summary>
        Private vlagsoortGegevensField() As vlagsoortGegevensType
        
        ''' <summary>
        ''' Each item becomes a vlagsoortGegevens element with no wrapper. Those elements follow the
        ''' inherited requestID element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vlagsoortGegevens")>  _
        Public Property vlagsoortGegevens() As vlagsoortGegevensType()
            Get
                Return Me.vlagsoortGegevensField
            End Get
            Set
                Me.vlagsoortGegevensField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One EUlanden entry. Every value, including the dates, is kept as raw text, so callers must
    ''' parse it themselves and no format is checked here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class EUlandenType
        
        ''' <summary>
        ''' Country code text, passed through unchanged.
        ''' </summary>
        Private codeField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' The ISO number is held as a string rather than a number, so leading zeros in the XML
        ''' text survive a round trip.
        ''' </summary>
        Private isoNummerCodeField As String
        
        ''' <summary>
        ''' Start date kept as text. Comparing two of these as dates requires parsing them first;
        ''' string order is not date order in every format.
        ''' </summary>
        Private datumIngangField As String
        
        ''' <summary>
        ''' End-date text. A null value is written as no element at all, so "no end date" and
        ''' "element missing" look the same to a reader.
        ''' </summary>
        Private datumEindeField As String
        
        ''' <summary>
        ''' Elements are written in declaration order: code, naam, isoNummerCode, datumIngang,
        ''' datumEinde. Reordering the properties changes the XML order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Added between naam and the dates, so it is written in that position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property isoNummerCode() As String
            Get
                Return Me.isoNummerCodeField
            End Get
            Set
                Me.isoNummerCodeField = value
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
        
        ''' <summary>
        ''' Only written when not Nothing, since plain string elements are not nullable here.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class destructorsType
        
        ''' <summary>
        ''' Identifier text for a destructor's reporting unit, kept as a string.
        ''' </summary>
        Private meldingeenheidDestructorField As String
        
        ''' <summary>
        ''' Display name text for the destructor.
        ''' </summary>
        Private naamField As String
        
        ''' <summary>
        ''' Start date as unparsed text.
        ''' </summary>
        Private datumIngangField As String
        
        ''' <summary>
        ''' End date as unparsed text; Nothing leaves the element out.
        ''' </summary>
        Private datumEindeField As String
        
        ''' <summary>
        ''' First element of each destructor record, ahead of naam and the two dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                Me.meldingeenheidDestructorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date fields across these record types are all strings, so nothing here validates or
        ''' normalizes them.
        ''' </summary>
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
    ''' One animal-type record with its indicator flags and a nested list of production purposes.
    ''' Unlike the other records, its code is a nullable integer rather than a string or an integer
    ''' with a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class diersoortenType
        
        ''' <summary>
        ''' Nothing means "no code", which is distinct from 0. This is how a missing value is
        ''' represented without a companion Specified flag.
        ''' </summary>
        Private codeField As System.Nullable(Of Integer)
        
        Private naamField As String
        
        ''' <summary>
        ''' Text naming the ear-tag numbering system; the value is kept as given.
        ''' </summary>
        Private codeMerknummersysteemField As String
        
        ''' <summary>
        ''' The ind fields are strings, not Booleans, so the service's raw indicator text is kept
        ''' and callers must compare the text themselves.
        ''' </summary>
        Private indMeldingField As String
        
        Private indProductiedoelMeervoudigField As String
        
        Private indGegevensleveringField As String
        
        Private indBeheerderField As String
        
        Private indStalField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Production-purpose records nested in this animal type; Nothing when none were read.
        ''' </summary>
        Private diersoortProductiedoelField() As diersoortProductiedoelType
        
        ''' <summary>
        ''' IsNullable:=true makes the serializer write Nothing as a code element carrying
        ''' xsi:nil="true" instead of leaving it out. Reading such an element gives back Nothing,
        ''' while a number gives back that Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property code() As System.Nullable(Of Integer)
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String element written right after naam, following member order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property codeMerknummersysteem() As String
            Get
                Return Me.codeMerknummersysteemField
            End Get
            Set
                Me.codeMerknummersysteemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when not Nothing; an empty string is still written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indMelding() As String
            Get
                Return Me.indMeldingField
            End Get
            Set
                Me.indMeldingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indProductiedoelMeervoudig() As String
            Get
                Return Me.indProductiedoelMeervoudigField
            End Get
            Set
                Me.indProductiedoelMeervoudigField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indGegevenslevering() As String
            Get
                Return Me.indGegevensleveringField
            End Get
            Set
                Me.indGegevensleveringField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indBeheerder() As String
            Get
                Return Me.indBeheerderField
            End Get
            Set
                Me.indBeheerderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indStal() As String
            Get
                Return Me.indStalField
            End Get
            Set
                Me.indStalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start-date text for this animal type, separate from the dates on each nested production
        ''' purpose.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each nested purpose is written as a diersoortProductiedoel element inside this record.
        ''' These come after datumEinde because the property is declared last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diersoortProductiedoel")>  _
        Public Property diersoortProductiedoel() As diersoortProductiedoelType()
            Get
                Return Me.diersoortProductiedoelField
            End Get
            Set
                Me.diersoortProductiedoelField = value
            End Set
        End Property
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class domeinType
        
        ''' <summary>
        ''' Domain value code, kept as text.
        ''' </summary>
        Private codeField As String
        
        ''' <summary>
        ''' Free-text description of the domain value.
        ''' </summary>
        Private omschrijvingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Integer animal type; it defaults to 0, which is why it is only serialized through
        ''' dierSoortSpecified.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' False until a caller sets it or the serializer reads a dierSoort element.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        ''' <summary>
        ''' A domein record serializes as code, omschrijving, datumIngang, datumEinde and then
        ''' dierSoort, when that is flagged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
        
        ''' <summary>
        ''' Paired by name with dierSoortSpecified. With the flag False the element is skipped, so
        ''' reading dierSoort alone cannot tell a real 0 from an absent value.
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
        
        ''' <summary>
        ''' Check this flag before trusting dierSoort on a deserialized domein. It is True only when
        ''' the element was present in the XML.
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
        
        
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class haarkleurenType
        
        ''' <summary>
        ''' Hair-colour code text.
        ''' </summary>
        Private codeField As String
        
        Private omschrijvingField As String
        
        ''' <summary>
        ''' The animal type sits between omschrijving and the dates here, unlike domeinType where it
        ''' comes last. The serializer writes it in this position.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Whether dierSoort was present or should be written; False on a new instance.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
        
        ''' <summary>
        ''' Emitted only while dierSoortSpecified is True; otherwise the record goes straight from
        ''' omschrijving to datumIngang.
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
        
        ''' <summary>
        ''' Kept out of the XML by XmlIgnore. The serializer sets it True when it reads a dierSoort
        ''' element.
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
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        ''' <summary>
        ''' End-date text; left out when Nothing.
        ''' </summary>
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
    ''' One country record: code, name and validity dates, all held as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class landenType
        
        ''' <summary>
        ''' Country code text, unvalidated.
        ''' </summary>
        Private codeField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' Start-date text, not parsed.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Written first in each land element, followed by naam, datumIngang and datumEinde in that
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Partial Public Class vlagsoortGegevensType
        
        ''' <summary>
        ''' First field of a flag-type record. It is an integer with a Specified companion, so it
        ''' only appears in the XML when flagged.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Tracks whether dierSoort is present; it defaults to False.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reason-code text for the flag type.
        ''' </summary>
        Private vlagsoortCodeRedenField As String
        
        Private vlagsoortField As String
        
        ''' <summary>
        ''' Like the other ind fields on this type, it holds indicator text from the XML rather than
        ''' a parsed Boolean.
        ''' </summary>
        Private indDierMEField As String
        
        Private indOvererfbaarField As String
        
        Private indMeldbaarField As String
        
        Private indMeervoudigField As String
        
        Private indBeeindigbaarField As String
        
        Private indKennisgevingRegistratieField As String
        
        Private indRaadpleegbaarVoorHouderField As String
        
        ''' <summary>
        ''' Description text; it is written after all the indicator elements.
        ''' </summary>
        Private omschrijvingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Measures attached to this flag type; Nothing when none were read.
        ''' </summary>
        Private vlagsoortMaatregelsField() As vlagsoortMaatregelType
        
        ''' <summary>
        ''' dierSoort is the first element of each vlagsoortGegevens record, but only when
        ''' dierSoortSpecified is True.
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
        
        ''' <summary>
        ''' XmlIgnore hides the flag from the XML. The serializer still uses it to decide whether to
        ''' write dierSoort, and sets it on read.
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
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The flag type's own code text, written after vlagsoortCodeReden.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property vlagsoort() As String
            Get
                Return Me.vlagsoortField
            End Get
            Set
                Me.vlagsoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indDierME() As String
            Get
                Return Me.indDierMEField
            End Get
            Set
                Me.indDierMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indOvererfbaar() As String
            Get
                Return Me.indOvererfbaarField
            End Get
            Set
                Me.indOvererfbaarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indMeldbaar() As String
            Get
                Return Me.indMeldbaarField
            End Get
            Set
                Me.indMeldbaarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indMeervoudig() As String
            Get
                Return Me.indMeervoudigField
            End Get
            Set
                Me.indMeervoudigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Indicator text read and written unchanged; no values are enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indBeeindigbaar() As String
            Get
                Return Me.indBeeindigbaarField
            End Get
            Set
                Me.indBeeindigbaarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indKennisgevingRegistratie() As String
            Get
                Return Me.indKennisgevingRegistratieField
            End Get
            Set
                Me.indKennisgevingRegistratieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property indRaadpleegbaarVoorHouder() As String
            Get
                Return Me.indRaadpleegbaarVoorHouderField
            End Get
            Set
                Me.indRaadpleegbaarVoorHouderField = value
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
        
        ''' <summary>
        ''' Start-date text for the flag type, separate from each nested measure's dates.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each measure becomes a vlagsoortMaatregels element inside the record, after datumEinde.
        ''' The plural element name is repeated for every item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vlagsoortMaatregels")>  _
        Public Property vlagsoortMaatregels() As vlagsoortMaatregelType()
            Get
                Return Me.vlagsoortMaatregelsField
            End Get
            Set
                Me.vlagsoortMaatregelsField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Production purpose nested under an animal type, with its own validity dates kept as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class diersoortProductiedoelType
        
        ''' <summary>
        ''' Production-purpose code text.
        ''' </summary>
        Private productiedoelField As String
        
        ''' <summary>
        ''' Business-establishment type text that goes with this purpose.
        ''' </summary>
        Private typeBedrijfsVestigingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Serialized first in each diersoortProductiedoel element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property productiedoel() As String
            Get
                Return Me.productiedoelField
            End Get
            Set
                Me.productiedoelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property typeBedrijfsVestiging() As String
            Get
                Return Me.typeBedrijfsVestigingField
            End Get
            Set
                Me.typeBedrijfsVestigingField = value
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
        
        ''' <summary>
        ''' End date text for the purpose; Nothing leaves the element out.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v2_0"),  _
     Serializable()>  _
    Partial Public Class vlagsoortMaatregelType
        
        ''' <summary>
        ''' Measure code text for a flag type.
        ''' </summary>
        Private maatregelCodeField As String
        
        ''' <summary>
        ''' Description of the measure.
        ''' </summary>
        Private omschrijvingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Elements are written in the order maatregelCode, omschrijving, datumIngang, datumEinde
        ''' inside each vlagsoortMaatregels element.
        ''' </summary>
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
        
        ''' <summary>
        ''' End-date text for the measure. A null value writes no element, so absence and Nothing
        ''' read back the same.
        ''' </summary>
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

End Namespace
