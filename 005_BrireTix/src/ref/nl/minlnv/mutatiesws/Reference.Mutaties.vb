' Holds the XML-serializable record classes for two change feeds and one order listing: per-animal
' changes and per-report status changes, each delivered in a response class that derives from its
' request class. XmlSerializer walks them top-down. A response holds a header object with codes,
' request and order numbers, creation time and period; the header holds an array of per-animal or
' per-holder groups, and those hold arrays of single change records. No class validates or
' converts anything: every date, time, count and code stays a String and passes through exactly as
' written in the XML. The IsNullable setting on each property decides whether a Nothing value
' becomes an xsi:nil element or is left out.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutatiesws
    
    ''' <summary>
    ''' One change record for one animal: when it happened, what kind it is, and up to four detail
    ''' objects. All six members carry IsNullable, so a Nothing value is still written, as an empty
    ''' element flagged xsi:nil, instead of being dropped; when read back, such an element yields
    ''' Nothing. Nothing here decides which detail objects a given change fills, and any combination
    ''' is accepted, including none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class dierDataMutatieType
        
        ''' <summary>
        ''' Kept as text, so no date parsing happens here. A malformed timestamp is stored and
        ''' serialized exactly as received, and any comparison or sorting must convert it first.
        ''' </summary>
        Private mutatieDatumTijdField As String
        
        Private mutatieSoortField As String
        
        Private mutatieMeldingField As mutatieMeldingType
        
        Private dierMutatieField As dierMutatieType
        
        Private periodeVanVerblijfMutatieField As periodeVanVerblijfMutatieType
        
        Private doodGeborenDierMutatieField As doodGeborenDierMutatieDataType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' mutatieMelding, dierMutatie, periodeVanVerblijfMutatie and doodGeborenDierMutatie are
        ''' independent slots. Setting one does not clear the others, so code that reads a record
        ''' must check each for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property mutatieMelding() As mutatieMeldingType
            Get
                Return Me.mutatieMeldingField
            End Get
            Set
                Me.mutatieMeldingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property dierMutatie() As dierMutatieType
            Get
                Return Me.dierMutatieField
            End Get
            Set
                Me.dierMutatieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property periodeVanVerblijfMutatie() As periodeVanVerblijfMutatieType
            Get
                Return Me.periodeVanVerblijfMutatieField
            End Get
            Set
                Me.periodeVanVerblijfMutatieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property doodGeborenDierMutatie() As doodGeborenDierMutatieDataType
            Get
                Return Me.doodGeborenDierMutatieField
            End Get
            Set
                Me.doodGeborenDierMutatieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies an animal by three separate strings. Nothing ties them together or checks their
    ''' format, so parts that do not belong together are kept as given, and code comparing animals
    ''' must compare every part it relies on.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class merkType
        
        Private landcodeField As String
        
        Private levensnummerField As String
        
        Private werknummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property landcode() As String
            Get
                Return Me.landcodeField
            End Get
            Set
                Me.landcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property levensnummer() As String
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property werknummer() As String
            Get
                Return Me.werknummerField
            End Get
            Set
                Me.werknummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups everything reported about one animal: its identification (merk), its change records
    ''' and its current stay history. The two arrays are serialized differently, which shapes the
    ''' XML a reader must expect; see the two properties below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class dierMutatiesDierType
        
        Private merkField As merkType
        
        ''' <summary>
        ''' The getter returns this array itself, not a copy, so changing an entry of the returned
        ''' array changes this object. The same holds for every array property in these classes.
        ''' </summary>
        Private mutatieField() As dierDataMutatieType
        
        Private verblijfshistorieActueelField() As periodeVanVerblijfDataType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property merk() As merkType
            Get
                Return Me.merkField
            End Get
            Set
                Me.merkField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No wrapper element: each array entry becomes its own mutatie element directly inside
        ''' this animal's element, in array order. Without IsNullable, a Nothing entry is skipped
        ''' rather than written, and a Nothing array writes no mutatie elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("mutatie")>  _
        Public Property mutatie() As dierDataMutatieType()
            Get
                Return Me.mutatieField
            End Get
            Set
                Me.mutatieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike mutatie, this list is wrapped: one verblijfshistorieActueel element holds one
        ''' periodeVanVerblijfData child per entry. Because IsNullable is set on the wrapper, a
        ''' Nothing array still yields a wrapper element marked xsi:nil rather than no element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True),  _
         System.Xml.Serialization.XmlArrayItemAttribute("periodeVanVerblijfData")>  _
        Public Property verblijfshistorieActueel() As periodeVanVerblijfDataType()
            Get
                Return Me.verblijfshistorieActueelField
            End Get
            Set
                Me.verblijfshistorieActueelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header of a per-animal change delivery: product code, request and order numbers, creation
    ''' time and covered period, followed by one dierMutatiesDier entry per animal.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class dierMutatiesType
        
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        Private aanmaakDatumTijdField As String
        
        ''' <summary>
        ''' Only stored. This class checks nothing about the period it holds, such as whether the
        ''' start lies before the end.
        ''' </summary>
        Private mutatiePeriodeField As periodeType
        
        Private dierMutatiesDierField() As dierMutatiesDierType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like mutatie, but nil-able: a Nothing entry inside the array is written as a
        ''' nil dierMutatiesDier element instead of being skipped, so the element count matches the
        ''' array length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierMutatiesDier", IsNullable:=True)>  _
        Public Property dierMutatiesDier() As dierMutatiesDierType()
            Get
                Return Me.dierMutatiesDierField
            End Get
            Set
                Me.dierMutatiesDierField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for per-animal changes, selected by request number and order sequence number.
    ''' XmlInclude registers the derived response type, so when a member declared as this class
    ''' holds a response object, the serializer can write and read it, tagged with xsi:type.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenDierMutatiesResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenDierMutatiesRequestType
        
        Private requestIdField As String
        
        Private selAanvraagnummerField As String
        
        Private selOrderVolgnummerField As String
        
        ''' <summary>
        ''' These three properties have no XmlElement attribute, so the default rule applies: a
        ''' Nothing value is left out of the XML entirely, not written as nil.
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
    ''' Response to the per-animal request. Because it inherits the request class, every response
    ''' also carries requestId, selAanvraagnummer and selOrderVolgnummer, and XmlSerializer writes
    ''' those inherited members before dierMutaties and verwerkingsresultaat.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenDierMutatiesResponseType
        Inherits verstrekkenDierMutatiesRequestType
        
        Private dierMutatiesField As dierMutatiesType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Nil-able: a response without data can still carry an explicit nil dierMutaties element.
        ''' By contrast, verwerkingsresultaat below is simply omitted when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property dierMutaties() As dierMutatiesType
            Get
                Return Me.dierMutatiesField
            End Get
            Set
                Me.dierMutatiesField = value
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
    ''' Status of one report: a code plus a free-text explanation, both nil-able strings. The code
    ''' is not mapped to any enumeration here, so unknown codes are kept unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingStatusDataType
        
        Private meldingStatusCodeField As String
        
        Private meldingStatusToelichtingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingStatusCode() As String
            Get
                Return Me.meldingStatusCodeField
            End Get
            Set
                Me.meldingStatusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingStatusToelichting() As String
            Get
                Return Me.meldingStatusToelichtingField
            End Get
            Set
                Me.meldingStatusToelichtingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One status change for a report. Its mutatieDatumTijd and mutatieSoort have no IsNullable and
    ''' are left out when Nothing. The properties of the same names in dierDataMutatieType are
    ''' written as nil instead, so logic shared between the two classes must allow for both forms.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingStatusMutatieType
        
        Private mutatieDatumTijdField As String
        
        Private mutatieSoortField As String
        
        Private meldingStatusDataField As meldingStatusDataType
        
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
        
        ''' <summary>
        ''' Holds the status reached by this change. When it is Nothing, a nil element is written in
        ''' its place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingStatusData() As meldingStatusDataType
            Get
                Return Me.meldingStatusDataField
            End Get
            Set
                Me.meldingStatusDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One report with its descriptive fields, all nil-able strings, followed by its status
    ''' changes. Unlike dierMutatiesDierType, the animal is identified here by two flat strings
    ''' rather than by a merkType object. herstelIndicator is a String, so no Boolean conversion
    ''' takes place and its values are whatever the XML carries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingStatusMutatiesMeldingType
        
        Private meldingnummerField As String
        
        Private meldingeenheidField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private datumGebeurtenisField As String
        
        Private berichttypeField As String
        
        Private herstelIndicatorField As String
        
        Private meldingnummerOorsprongField As String
        
        Private meldingStatusMutatieField() As meldingStatusMutatieType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property datumGebeurtenis() As String
            Get
                Return Me.datumGebeurtenisField
            End Get
            Set
                Me.datumGebeurtenisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened and not nil-able: each status change becomes a sibling meldingStatusMutatie
        ''' element after the descriptive fields, and Nothing entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingStatusMutatie")>  _
        Public Property meldingStatusMutatie() As meldingStatusMutatieType()
            Get
                Return Me.meldingStatusMutatieField
            End Get
            Set
                Me.meldingStatusMutatieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups reports per holder: one relation number, followed by that holder's reports as
    ''' flattened meldingStatusMutatiesMelding elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingStatusMutatiesHouderType
        
        Private relatienummerHouderField As String
        
        Private meldingStatusMutatiesMeldingField() As meldingStatusMutatiesMeldingType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("meldingStatusMutatiesMelding")>  _
        Public Property meldingStatusMutatiesMelding() As meldingStatusMutatiesMeldingType()
            Get
                Return Me.meldingStatusMutatiesMeldingField
            End Get
            Set
                Me.meldingStatusMutatiesMeldingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header of a report-status delivery. It has the same first five members as dierMutatiesType,
    ''' but its array groups by holder instead of by animal. The two headers share no base class, so
    ''' code handling both must treat them separately.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class meldingStatusMutatiesType
        
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        Private aanmaakDatumTijdField As String
        
        Private mutatiePeriodeField As periodeType
        
        Private meldingStatusMutatiesHouderField() As meldingStatusMutatiesHouderType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened and nil-able like dierMutatiesDier: a Nothing holder entry becomes a nil
        ''' element, which keeps the element count equal to the array length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingStatusMutatiesHouder", IsNullable:=True)>  _
        Public Property meldingStatusMutatiesHouder() As meldingStatusMutatiesHouderType()
            Get
                Return Me.meldingStatusMutatiesHouderField
            End Get
            Set
                Me.meldingStatusMutatiesHouderField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for report status changes. It has the same fields as
    ''' verstrekkenDierMutatiesRequestType but is a distinct type, so the two are not
    ''' interchangeable. XmlInclude lets the serializer handle the derived response wherever this
    ''' type is declared.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenMeldingStatusMutatiesResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenMeldingStatusMutatiesRequestType
        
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
    ''' Response to that request. It inherits the three selection fields and adds the status data
    ''' and the processing result, which are serialized after the inherited fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenMeldingStatusMutatiesResponseType
        Inherits verstrekkenMeldingStatusMutatiesRequestType
        
        Private meldingStatusMutatiesField As meldingStatusMutatiesType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property meldingStatusMutaties() As meldingStatusMutatiesType
            Get
                Return Me.meldingStatusMutatiesField
            End Get
            Set
                Me.meldingStatusMutatiesField = value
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
    ''' Summary of one order, with the same leading fields as the headers above but with
    ''' aantalVermeldingen instead of change data. The count is a String, so using it as a number
    ''' needs a conversion that can fail on empty or non-numeric text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class mutatieOrderType
        
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        Private aanmaakDatumTijdField As String
        
        Private aantalVermeldingenField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aantalVermeldingen() As String
            Get
                Return Me.aantalVermeldingenField
            End Get
            Set
                Me.aantalVermeldingenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lists orders. It derives from raadplegenMutatieOrdersRequestType, so that type's serialized
    ''' members come before the order list and the processing result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class raadplegenMutatieOrdersResponseType
        Inherits raadplegenMutatieOrdersRequestType
        
        Private mutatieOrderField() As mutatieOrderType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Flattened and nil-able: one mutatieOrder element per entry, with Nothing entries written
        ''' as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("mutatieOrder", IsNullable:=True)>  _
        Public Property mutatieOrder() As mutatieOrderType()
            Get
                Return Me.mutatieOrderField
            End Get
            Set
                Me.mutatieOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not nil-able, like the other verwerkingsresultaat properties: a Nothing result produces
        ''' no element.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class
    
End Namespace
