' Plain data classes map the XML of a mutations service in the mutaties_v2_0 namespace to objects
' that XmlSerializer reads and writes; no member holds logic beyond storing and returning a
' backing field. There are two request/response pairs, and in each the response inherits its
' request's three selection fields and adds a mutations tree plus a verwerkingsresultaat. The
' nawMutatiesType tree runs through houderMutatieType to houderDataMutatieType and houderDataType,
' and also through meldingeenheidMutatieType down to meldingeenheidDataType and its dierSoortType
' list. The periodeVanVerantwoordelijkheidMutatiesType tree runs to per-mutation pvdData entries.
' XmlSerializer writes elements in property declaration order, base class first, so moving a
' property changes the wire format, and every date or time is kept as raw text.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutatiesws
    
    ''' <summary>
    ''' Every class carries the same three attributes. DebuggerStepThrough makes stepping pass over
    ''' the accessors. DesignerCategory("code") opens the class in the code editor rather than a
    ''' designer. XmlType places the XML type name in the mutaties_v2_0 namespace, so changing that
    ''' URI breaks matching with any document that uses the old one. Both members here are nullable,
    ''' so a Nothing value is written as an element marked xsi:nil="true" rather than dropped, and
    ''' reading a nil element leaves the property Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class redenWijzigingType
        
        Private redenWijzigingCodeField As String
        
        Private redenWijzigingOmschrijvingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenWijzigingCode() As String
            Get
                Return Me.redenWijzigingCodeField
            End Get
            Set
                Me.redenWijzigingCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenWijzigingOmschrijving() As String
            Get
                Return Me.redenWijzigingOmschrijvingField
            End Get
            Set
                Me.redenWijzigingOmschrijvingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' None of the properties has an XmlElementAttribute, so each element takes its property name,
    ''' and a Nothing value is left out of the XML entirely instead of being written as nil. This
    ''' differs from the other mutation entry types here, which mark mutatieDatumTijd and
    ''' mutatieSoort nullable, so code that reads both kinds must expect either a missing element or
    ''' a nil one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class periodeVanVerantwoordelijkheidMutatieType
        
        ''' <summary>
        ''' Raw timestamp text kept verbatim: no parsing or format check happens, so ordering
        ''' entries by time requires converting first, and text in an unexpected format passes
        ''' through unnoticed.
        ''' </summary>
        Private mutatieDatumTijdField As String
        
        Private mutatieSoortField As String
        
        Private pvdDataField As periodeVanVerantwoordelijkheidDataType
        
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
            End Set
        End Property
        
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
            End Set
        End Property
        
        Public Property pvdData() As periodeVanVerantwoordelijkheidDataType
            Get
                Return Me.pvdDataField
            End Get
            Set
                Me.pvdDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header plus entry list for the responsibility-period mutations. The four header strings and
    ''' mutatiePeriode are nullable, so they always appear as elements, as nil when Nothing.
    ''' aanvraagnummer and orderVolgnummer are strings, so leading zeros or non-digit text survive a
    ''' round trip unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class periodeVanVerantwoordelijkheidMutatiesType
        
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        Private aanmaakDatumTijdField As String
        
        Private mutatiePeriodeField As periodeType
        
        Private pvdMutatieField() As periodeVanVerantwoordelijkheidMutatieType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name on an array property makes each entry a direct pvdMutatie sibling
        ''' element with no wrapping element. With IsNullable, a Nothing entry is still written as a
        ''' nil element: an array of three whose middle entry is Nothing yields three pvdMutatie
        ''' elements, the second marked xsi:nil. A new instance leaves the array Nothing, so code
        ''' that walks it has to check for Nothing first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("pvdMutatie", IsNullable:=true)>  _
        Public Property pvdMutatie() As periodeVanVerantwoordelijkheidMutatieType()
            Get
                Return Me.pvdMutatieField
            End Get
            Set
                Me.pvdMutatieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlInclude for the response subtype lets XmlSerializer accept a response instance where
    ''' this request type is declared, writing xsi:type to name the derived type. Without it,
    ''' serializing a response through a request-typed serializer or member raises
    ''' InvalidOperationException because the type was not expected. None of the three properties
    ''' has an XmlElementAttribute, so a Nothing value omits its element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType))>  _
    Public Class verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType
        
        ''' <summary>
        ''' Carried unchanged into the response through inheritance, so a caller can match a
        ''' response to the request it sent by comparing this value.
        ''' </summary>
        Private requestIdField As String
        
        Private selAanvraagnummerField As String
        
        Private selOrderVolgnummerField As String
        
        ''' <summary>
        ''' Element order for this class is requestId, selAanvraagnummer, selOrderVolgnummer;
        ''' inserting a property between them changes the sequence every receiver sees.
        ''' </summary>
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property
        
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property
        
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inheriting the request means every response also carries requestId, selAanvraagnummer and
    ''' selOrderVolgnummer, and XmlSerializer writes those three base elements before pvdMutaties
    ''' and verwerkingsresultaat. Any property added to the request class therefore also appears in
    ''' each response, ahead of the response's own elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType
        Inherits BrireTix.ref.nl.minlnv.mutatiesws.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType
        
        Private pvdMutatiesField As periodeVanVerantwoordelijkheidMutatiesType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Nullable, so a response with no mutations block still carries a nil pvdMutaties element.
        ''' verwerkingsresultaat below has no attribute and disappears from the XML when Nothing, so
        ''' a reader cannot tell an empty result apart from one that was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pvdMutaties() As periodeVanVerantwoordelijkheidMutatiesType
            Get
                Return Me.pvdMutatiesField
            End Get
            Set
                Me.pvdMutatiesField = value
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
    End Class
    
    ''' <summary>
    ''' diersoortCode is Nullable(Of Integer) so that absence differs from zero: Nothing writes a
    ''' nil element, while 0 writes the text 0. Incoming text that is not a whole number makes
    ''' Deserialize throw an InvalidOperationException instead of leaving the field empty.
    ''' datumIngang and datumEinde stay raw strings, so any check that one precedes the other is up
    ''' to callers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class dierSoortType
        
        Private diersoortCodeField As System.Nullable(Of Integer)
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property diersoortCode() As System.Nullable(Of Integer)
            Get
                Return Me.diersoortCodeField
            End Get
            Set
                Me.diersoortCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' adres has no attribute and is omitted when Nothing. Each diersoort entry becomes its own
    ''' diersoort sibling element, and a Nothing entry becomes a nil element. With adres set and two
    ''' dierSoortType entries, the XML holds one adres element followed by two diersoort elements,
    ''' in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingeenheidDataType
        
        Private adresField As adresType
        
        Private diersoortField() As dierSoortType
        
        Public Property adres() As adresType
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("diersoort", IsNullable:=true)>  _
        Public Property diersoort() As dierSoortType()
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a timestamp and a kind of change with one meldingeenheidData snapshot. The first two
    ''' are written as nil when Nothing, but meldingeenheidData has no attribute and is dropped when
    ''' Nothing. The same time, kind and data shape recurs in houderDataMutatieType and
    ''' periodeVanVerantwoordelijkheidMutatieType, yet each handles nullability differently, so
    ''' logic copied between them must recheck how an absent value looks in the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingeenheidDataMutatieType
        
        Private mutatieDatumTijdField As String
        
        Private mutatieSoortField As String
        
        Private meldingeenheidDataField As meldingeenheidDataType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
            End Set
        End Property
        
        Public Property meldingeenheidData() As meldingeenheidDataType
            Get
                Return Me.meldingeenheidDataField
            End Get
            Set
                Me.meldingeenheidDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the data mutations for one ubn. ubn has no attribute, so a Nothing ubn is left out of
    ''' the XML rather than written as nil, and nothing in this class requires it to be filled in
    ''' before serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingeenheidMutatieType
        
        Private ubnField As String
        
        Private meldingeenheidDataMutatieField() As meldingeenheidDataMutatieType
        
        Public Property ubn() As String
            Get
                Return Me.ubnField
            End Get
            Set
                Me.ubnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Entries become repeated meldingeenheidDataMutatie siblings directly under the parent
        ''' element; a Nothing entry is written as a nil element, so array positions are kept in the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingeenheidDataMutatie", IsNullable:=true)>  _
        Public Property meldingeenheidDataMutatie() As meldingeenheidDataMutatieType()
            Get
                Return Me.meldingeenheidDataMutatieField
            End Get
            Set
                Me.meldingeenheidDataMutatieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both members are nullable. houderDataType refers to this type without a nullable attribute,
    ''' so a Nothing rechtsvorm drops the whole element, while a rechtsvorm that is set but has both
    ''' members Nothing writes a rechtsvorm element holding two nil children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class rechtsvormType
        
        Private codeField As String
        
        Private omschrijvingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
    End Class
    
    ''' <summary>
    ''' Fourteen members, all nullable except rechtsvorm. Serializing a new instance with only naam
    ''' set therefore writes naam, twelve nil elements, and no rechtsvorm element. Element order
    ''' follows the declarations: name parts, telefoonnummer, geslacht, the four dates, rechtsvorm,
    ''' redenWijziging, then postadres and woonadres. The dates are plain strings; no format, and no
    ''' ordering between datumIngang and datumEinde, is checked.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class houderDataType
        
        Private naamField As String
        
        Private voorlettersField As String
        
        Private voorvoegselsField As String
        
        Private toevoegingField As String
        
        Private telefoonnummerField As String
        
        Private geslachtField As String
        
        ''' <summary>
        ''' Like datumOverlijden, datumIngang and datumEinde, this date keeps whatever text arrives,
        ''' so two values can only be compared safely after converting both to dates.
        ''' </summary>
        Private geboortedatumField As String
        
        Private datumOverlijdenField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        Private rechtsvormField As rechtsvormType
        
        Private redenWijzigingField As redenWijzigingType
        
        Private postadresField As adresType
        
        Private woonadresField As adresType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property voorletters() As String
            Get
                Return Me.voorlettersField
            End Get
            Set
                Me.voorlettersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property voorvoegsels() As String
            Get
                Return Me.voorvoegselsField
            End Get
            Set
                Me.voorvoegselsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toevoeging() As String
            Get
                Return Me.toevoegingField
            End Get
            Set
                Me.toevoegingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property telefoonnummer() As String
            Get
                Return Me.telefoonnummerField
            End Get
            Set
                Me.telefoonnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geslacht() As String
            Get
                Return Me.geslachtField
            End Get
            Set
                Me.geslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumOverlijden() As String
            Get
                Return Me.datumOverlijdenField
            End Get
            Set
                Me.datumOverlijdenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only member of this class without IsNullable, so Nothing here omits the element
        ''' instead of writing xsi:nil; a reader must accept both a nil and a missing element across
        ''' this class.
        ''' </summary>
        Public Property rechtsvorm() As rechtsvormType
            Get
                Return Me.rechtsvormField
            End Get
            Set
                Me.rechtsvormField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenWijziging() As redenWijzigingType
            Get
                Return Me.redenWijzigingField
            End Get
            Set
                Me.redenWijzigingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property postadres() As adresType
            Get
                Return Me.postadresField
            End Get
            Set
                Me.postadresField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property woonadres() As adresType
            Get
                Return Me.woonadresField
            End Get
            Set
                Me.woonadresField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one houderDataType with the time and kind of the change. mutatieDatumTijd and
    ''' mutatieSoort are written as nil when Nothing, while houderData has no attribute and is left
    ''' out when Nothing, so an entry can reach the XML carrying only its timestamp and kind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class houderDataMutatieType
        
        Private mutatieDatumTijdField As String
        
        Private mutatieSoortField As String
        
        Private houderDataField As houderDataType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
            End Set
        End Property
        
        Public Property houderData() As houderDataType
            Get
                Return Me.houderDataField
            End Get
            Set
                Me.houderDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Collects both kinds of mutation for one relatienummerHouder: changes to houderData and
    ''' changes per meldingeenheid. The two arrays differ in nullability, which changes how Nothing
    ''' entries survive a write and read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class houderMutatieType
        
        Private relatienummerHouderField As String
        
        Private houderDataMutatieField() As houderDataMutatieType
        
        Private meldingeenheidMutatieField() As meldingeenheidMutatieType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable array entries: an array of three with one Nothing entry still writes three
        ''' houderDataMutatie elements, the Nothing one as nil, so its position is kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("houderDataMutatie", IsNullable:=true)>  _
        Public Property houderDataMutatie() As houderDataMutatieType()
            Get
                Return Me.houderDataMutatieField
            End Get
            Set
                Me.houderDataMutatieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike houderDataMutatie, there is no IsNullable here, so a Nothing entry is skipped
        ''' when writing. An array of three with one Nothing entry produces two
        ''' meldingeenheidMutatie elements, and reading that XML back yields two entries, so index
        ''' positions do not survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingeenheidMutatie")>  _
        Public Property meldingeenheidMutatie() As meldingeenheidMutatieType()
            Get
                Return Me.meldingeenheidMutatieField
            End Get
            Set
                Me.meldingeenheidMutatieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header plus holder list for the NAW mutations. The header members have the same names and
    ''' order as in periodeVanVerantwoordelijkheidMutatiesType, but the two classes share no base
    ''' class, so a change to one header does not reach the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class nawMutatiesType
        
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        Private aanmaakDatumTijdField As String
        
        Private mutatiePeriodeField As periodeType
        
        Private houderMutatieField() As houderMutatieType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each holder becomes a repeated houderMutatie element directly under this object's
        ''' element, with Nothing entries written as nil; a new instance leaves the array Nothing,
        ''' so callers must check before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("houderMutatie", IsNullable:=true)>  _
        Public Property houderMutatie() As houderMutatieType()
            Get
                Return Me.houderMutatieField
            End Get
            Set
                Me.houderMutatieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the other request type: three selection strings that are omitted from the XML
    ''' when Nothing, plus an XmlInclude so a verstrekkenNawMutatiesResponseType can be serialized
    ''' where this type is declared. The two request classes are separate types with no common base,
    ''' so neither can stand in for the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenNawMutatiesResponseType))>  _
    Public Class verstrekkenNawMutatiesRequestType
        
        Private requestIdField As String
        
        Private selAanvraagnummerField As String
        
        Private selOrderVolgnummerField As String
        
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property
        
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property
        
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The response repeats the request's three selection elements first, then nawMutaties and
    ''' verwerkingsresultaat. nawMutaties is nullable and is written as nil when Nothing, while
    ''' verwerkingsresultaat has no attribute and is simply omitted, matching the other response
    ''' type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenNawMutatiesResponseType
        Inherits BrireTix.ref.nl.minlnv.mutatiesws.verstrekkenNawMutatiesRequestType
        
        Private nawMutatiesField As nawMutatiesType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nawMutaties() As nawMutatiesType
            Get
                Return Me.nawMutatiesField
            End Get
            Set
                Me.nawMutatiesField = value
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
    End Class
    
    ''' <summary>
    ''' Holds a single nullable date string; an instance whose doodDatum is Nothing still writes a
    ''' doodDatum element marked xsi:nil, so the containing element is never empty in the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class doodGeborenDierMutatieDataType
        
        Private doodDatumField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property doodDatum() As String
            Get
                Return Me.doodDatumField
            End Get
            Set
                Me.doodDatumField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' All three members are nullable strings. herstelIndicator is text rather than a Boolean, so
    ''' whatever value arrives is kept as it stands, and testing it means comparing strings.
    ''' periodeVanVerblijfDataType uses this type twice, once for the start of a period and once for
    ''' its end.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingType
        
        Private meldingnummerField As String
        
        Private berichttypeField As String
        
        Private herstelIndicatorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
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
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' volgordenummer is the only numeric member and is Nullable, so an entry without it writes a
    ''' nil element. Sorting a set of these by it has to decide where Nothing values go, because a
    ''' Visual Basic comparison involving a Nothing Nullable yields Nothing, which an If treats as
    ''' False. datumIngang pairs with meldingIngang and datumEinde with meldingEinde; nothing here
    ''' keeps each pair filled in together.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class periodeVanVerblijfDataType
        
        Private volgordenummerField As System.Nullable(Of Integer)
        
        Private meldingeenheidField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        Private meldingIngangField As meldingType
        
        Private meldingEindeField As meldingType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property volgordenummer() As System.Nullable(Of Integer)
            Get
                Return Me.volgordenummerField
            End Get
            Set
                Me.volgordenummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingIngang() As meldingType
            Get
                Return Me.meldingIngangField
            End Get
            Set
                Me.meldingIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingEinde() As meldingType
            Get
                Return Me.meldingEindeField
            End Get
            Set
                Me.meldingEindeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A wrapper with one nullable member. Unlike the other mutation entry types, it has no
    ''' mutatieDatumTijd or mutatieSoort, so the kind and time of a change cannot be read from this
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class periodeVanVerblijfMutatieType
        
        Private periodeVanVerblijfDataField As periodeVanVerblijfDataType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property periodeVanVerblijfData() As periodeVanVerblijfDataType
            Get
                Return Me.periodeVanVerblijfDataField
            End Get
            Set
                Me.periodeVanVerblijfDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' diersoort is a plain Integer set to 1 by its initializer. It can never be nil, it is always
    ''' written, and when incoming XML has no diersoort element the object keeps 1 rather than 0,
    ''' because the initializer runs before any element is read. Compare
    ''' dierSoortType.diersoortCode, which is Nullable. The other nineteen members are nullable
    ''' strings, so a new instance writes diersoort with the value 1 followed by nineteen nil
    ''' elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class dierDataType
        
        ''' <summary>
        ''' Changing this initializer changes what every new instance sends, and what any read
        ''' instance holds when its diersoort element is absent.
        ''' </summary>
        Private diersoortField As Integer = 1
        
        Private geboortedatumField As String
        
        Private datumAanmeldingField As String
        
        Private oorspronkelijkeIdField As String
        
        Private importdatumField As String
        
        Private einddatumField As String
        
        Private redenEindeField As String
        
        ''' <summary>
        ''' The Landcode and Levensnummer members come in groups per prefix (moeder, dierVervangen,
        ''' dierTijdelijk, some with a Werknummer), each held as a separate string; nothing here
        ''' keeps the members of a group consistent with each other.
        ''' </summary>
        Private moederLandcodeField As String
        
        Private moederLevensnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierOorsprongLandcodeField As String
        
        Private dierHerkomstLandcodeField As String
        
        Private dierVervangenLandcodeField As String
        
        Private dierVervangenLevensnummerField As String
        
        Private dierVervangenWerknummerField As String
        
        Private dierTijdelijkLandcodeField As String
        
        Private dierTijdelijkLevensnummerField As String
        
        Private dierTijdelijkWerknummerField As String
        
        Private datumArchiveringField As String
        
        Public Property diersoort() As Integer
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumAanmelding() As String
            Get
                Return Me.datumAanmeldingField
            End Get
            Set
                Me.datumAanmeldingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property oorspronkelijkeId() As String
            Get
                Return Me.oorspronkelijkeIdField
            End Get
            Set
                Me.oorspronkelijkeIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property importdatum() As String
            Get
                Return Me.importdatumField
            End Get
            Set
                Me.importdatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property einddatum() As String
            Get
                Return Me.einddatumField
            End Get
            Set
                Me.einddatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenEinde() As String
            Get
                Return Me.redenEindeField
            End Get
            Set
                Me.redenEindeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set
                Me.moederLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set
                Me.moederLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierOorsprongLandcode() As String
            Get
                Return Me.dierOorsprongLandcodeField
            End Get
            Set
                Me.dierOorsprongLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierVervangenLandcode() As String
            Get
                Return Me.dierVervangenLandcodeField
            End Get
            Set
                Me.dierVervangenLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierVervangenLevensnummer() As String
            Get
                Return Me.dierVervangenLevensnummerField
            End Get
            Set
                Me.dierVervangenLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierVervangenWerknummer() As String
            Get
                Return Me.dierVervangenWerknummerField
            End Get
            Set
                Me.dierVervangenWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set
                Me.dierTijdelijkLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set
                Me.dierTijdelijkLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set
                Me.dierTijdelijkWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumArchivering() As String
            Get
                Return Me.datumArchiveringField
            End Get
            Set
                Me.datumArchiveringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one dierDataType. dierData is nullable, so Nothing writes a nil dierData element
    ''' rather than leaving the wrapper empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class dierMutatieType
        
        Private dierDataField As dierDataType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierData() As dierDataType
            Get
                Return Me.dierDataField
            End Get
            Set
                Me.dierDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the three members of meldingType plus meldingStatusCode and meldingnummerOorsprong, in a
    ''' different order, and does not inherit from meldingType. An instance of one therefore cannot
    ''' be passed where the other is expected, values have to be copied member by member, and the
    ''' XML element sequence differs between the two. All five members are written as nil when
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class mutatieMeldingType
        
        Private meldingnummerField As String
        
        Private berichttypeField As String
        
        Private meldingStatusCodeField As String
        
        Private herstelIndicatorField As String
        
        Private meldingnummerOorsprongField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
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
        Public Property meldingStatusCode() As String
            Get
                Return Me.meldingStatusCodeField
            End Get
            Set
                Me.meldingStatusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
    End Class
    
End Namespace
