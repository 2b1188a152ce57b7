' Holds the XML shapes for two queries: a filtered notification request and its response, and a
' response listing notification types together with the species each type applies to.
' XmlSerializer reads and writes every class here in the schema namespace named on it. Each
' property only stores what it is given, so no checking happens in these classes. Each response
' class inherits its request class. A response object therefore carries the request's fields back
' alongside its own results, and the serializer writes or expects the inherited elements first.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingenws
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlInclude(GetType(raadplegenMeldingAlgResponseType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class raadplegenMeldingAlgRequestType
        
        ''' <summary>
        ''' Request for the general notification query. The XmlInclude on the class lets
        ''' XmlSerializer accept a raadplegenMeldingAlgResponseType wherever this type is declared,
        ''' marking it with an xsi:type attribute. Without it, serializing a response through a
        ''' variable of this type would throw.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        Private periodeBegindatumField As String
        
        Private periodeEinddatumField As String
        
        Private gebeurtenisBegindatumField As String
        
        Private gebeurtenisEinddatumField As String
        
        Private selMeldingnummerLaagField As String
        
        Private selMeldingnummerHoogField As String
        
        Private selDiersoortField As System.Nullable(Of Integer)
        
        Private selDiercategorieField As String
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selMeldingeenheidTweedePartijField As String
        
        Private selTransKentekenField As String
        
        Private selTransportnummerField As String
        
        Private aantalField As System.Nullable(Of Integer)
        
        Private indEigenMeldingenField As String
        
        Private indAndereMeldingenField As String
        
        Private indAlleenHerstelbaarField As String
        
        Private indHerstelInformatieLeverenField As String
        
        Private statusgegevensField As statusgegevensType
        
        Private berichttypegegevensField As berichttypegegevensType
        
        ''' <summary>
        ''' This property has no XmlElement attribute, so IsNullable is false. A Nothing value
        ''' leaves the element out of the message entirely, unlike the nil-able filter properties
        ''' further down.
        ''' </summary>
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
        
        ''' <summary>
        ''' Also not nil-able: when meldingeenheid is Nothing, the element is omitted rather than
        ''' written empty.
        ''' </summary>
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable set, a Nothing value is written as an empty element carrying
        ''' xsi:nil="true" instead of being dropped. The date is kept as a string, so whatever
        ''' format the caller puts in is sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property periodeBegindatum() As String
            Get
                Return Me.periodeBegindatumField
            End Get
            Set
                Me.periodeBegindatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property periodeEinddatum() As String
            Get
                Return Me.periodeEinddatumField
            End Get
            Set
                Me.periodeEinddatumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The gebeurtenis dates are a second, separate begin and end pair next to the periode
        ''' pair. Both pairs follow the same nil rule, and nothing here checks that begin comes
        ''' before end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property gebeurtenisBegindatum() As String
            Get
                Return Me.gebeurtenisBegindatumField
            End Get
            Set
                Me.gebeurtenisBegindatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property gebeurtenisEinddatum() As String
            Get
                Return Me.gebeurtenisEinddatumField
            End Get
            Set
                Me.gebeurtenisEinddatumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The low and high notification numbers are plain strings. Their order and numeric form
        ''' are not checked locally.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMeldingnummerLaag() As String
            Get
                Return Me.selMeldingnummerLaagField
            End Get
            Set
                Me.selMeldingnummerLaagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMeldingnummerHoog() As String
            Get
                Return Me.selMeldingnummerHoogField
            End Get
            Set
                Me.selMeldingnummerHoogField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable(Of Integer) combined with IsNullable: an empty value is written as an xsi:nil
        ''' element, and a value of 3 is written as element text 3. Reading a nil element back
        ''' yields an empty Nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDiersoort() As System.Nullable(Of Integer)
            Get
                Return Me.selDiersoortField
            End Get
            Set
                Me.selDiersoortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is a String, but DataType "integer" ties the element to the schema's
        ''' integer type. The text must therefore be a whole number such as "12" to match that type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=true)>  _
        Public Property selDiercategorie() As String
            Get
                Return Me.selDiercategorieField
            End Get
            Set
                Me.selDiercategorieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMeldingeenheidTweedePartij() As String
            Get
                Return Me.selMeldingeenheidTweedePartijField
            End Get
            Set
                Me.selMeldingeenheidTweedePartijField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The transport filters are free text, passed through exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selTransKenteken() As String
            Get
                Return Me.selTransKentekenField
            End Get
            Set
                Me.selTransKentekenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selTransportnummer() As String
            Get
                Return Me.selTransportnummerField
            End Get
            Set
                Me.selTransportnummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' aantal uses the same nullable integer handling as selDiersoort. When no value is set, a
        ''' nil element is written rather than a zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantal() As System.Nullable(Of Integer)
            Get
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ind… properties are indicator strings. Their allowed values are not checked here, so
        ''' any text is sent as-is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indEigenMeldingen() As String
            Get
                Return Me.indEigenMeldingenField
            End Get
            Set
                Me.indEigenMeldingenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indAndereMeldingen() As String
            Get
                Return Me.indAndereMeldingenField
            End Get
            Set
                Me.indAndereMeldingenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a string carrying the integer schema type, like selDiercategorie, so its text
        ''' must be a whole number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=true)>  _
        Public Property indAlleenHerstelbaar() As String
            Get
                Return Me.indAlleenHerstelbaarField
            End Get
            Set
                Me.indAlleenHerstelbaarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indHerstelInformatieLeveren() As String
            Get
                Return Me.indHerstelInformatieLeverenField
            End Get
            Set
                Me.indHerstelInformatieLeverenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two nested objects have no IsNullable setting. When they are Nothing, their elements
        ''' are omitted instead of being sent as nil.
        ''' </summary>
        Public Property statusgegevens() As statusgegevensType
            Get
                Return Me.statusgegevensField
            End Get
            Set
                Me.statusgegevensField = value
            End Set
        End Property
        
        Public Property berichttypegegevens() As berichttypegegevensType
            Get
                Return Me.berichttypegegevensField
            End Get
            Set
                Me.berichttypegegevensField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class raadplegenMeldingAlgResponseType
        Inherits raadplegenMeldingAlgRequestType
        
        ''' <summary>
        ''' The response keeps every inherited request field. The serializer handles the echoed
        ''' filter elements first, then verwerkingsresultaat and the repeated meldinggegevens
        ''' records.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldinggegevensField() As meldinggegevensType
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each record as a sibling meldinggegevens element with no
        ''' wrapper element. Three records produce three consecutive elements, and a Nothing or
        ''' zero-length array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldinggegevens")>  _
        Public Property meldinggegevens() As meldinggegevensType()
            Get
                Return Me.meldinggegevensField
            End Get
            Set
                Me.meldinggegevensField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class dierSoortenType
        
        ''' <summary>
        ''' A single species entry inside a notification type, pairing a nullable species number
        ''' with a business-location type string. Both are written as nil when empty.
        ''' </summary>
        Private diersoortField As System.Nullable(Of Integer)
        
        Private typeBedrijfsvestigingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property diersoort() As System.Nullable(Of Integer)
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property typeBedrijfsvestiging() As String
            Get
                Return Me.typeBedrijfsvestigingField
            End Get
            Set
                Me.typeBedrijfsvestigingField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class meldingsTypenType
        
        ''' <summary>
        ''' Describes one notification type: its code, description, and the species entries it
        ''' applies to.
        ''' </summary>
        Private berichttypeField As String
        
        Private omschrijvingField As String
        
        Private dierSoortenField() As dierSoortenType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The dierSoorten entries appear as repeated flat elements directly inside the type
        ''' element. An empty or Nothing array contributes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierSoorten")>  _
        Public Property dierSoorten() As dierSoortenType()
            Get
                Return Me.dierSoortenField
            End Get
            Set
                Me.dierSoortenField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Partial Public Class raadplegenMeldingstypenResponseType
        Inherits raadplegenMeldingstypenRequestType
        
        ''' <summary>
        ''' Adds the list of notification types to the fields inherited from its request base class.
        ''' </summary>
        Private meldingsTypenField() As meldingsTypenType
        
        ''' <summary>
        ''' Each entry is written as its own meldingsTypen element with no surrounding list element,
        ''' so the element order in the message follows the array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingsTypen")>  _
        Public Property meldingsTypen() As meldingsTypenType()
            Get
                Return Me.meldingsTypenField
            End Get
            Set
                Me.meldingsTypenField = value
            End Set
        End Property
    End Class
    
End Namespace
