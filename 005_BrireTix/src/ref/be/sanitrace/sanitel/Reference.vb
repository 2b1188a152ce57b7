' Defines the XML-serializable message types for a SOAP web-service client. Request classes carry
' export filters as child elements, plus caller context as attributes: user, security token,
' on-behalf role and entity, language and result index. Other classes hold returned rows or nested
' filter items. Each class is a field-backed property bag. System.Xml.Serialization attributes
' decide whether each property becomes an XML attribute, a child element, or nothing. Each XmlType
' namespace must match the service's XML exactly, or XmlSerializer will not bind elements to these
' types. Optional value-type members pair with an XmlIgnore'd Boolean named after them plus
' Specified, which XmlSerializer reads before writing and sets when reading.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Holds one returned row: string codes, a facility reference, an optional date and two
    ''' optional Decimal amounts. AnonymousType:=true marks it as the inline type of an element
    ''' inside a parent, not a named schema type. The namespace string must stay identical to what
    ''' the service emits, character for character, or deserialization will leave these elements
    ''' unread. DebuggerStepThrough makes the debugger step over the accessors, and
    ''' DesignerCategory("code") opens the file as code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServicess/SlaughteringStatisticsOverviewExport")>  _
    Public Class SlaughteringStatisticsOverviewExportSlaughteringTotal
        
        ''' <summary>
        ''' String members need no companion flag: XmlSerializer omits a Nothing string on write,
        ''' and leaves it Nothing when the element is absent on read.
        ''' </summary>
        Private sSTT_CDEField As String
        
        Private oCR_DTEField As Date
        
        ''' <summary>
        ''' Distinguishes an absent OCR_DTE from a present one. A Date can never be Nothing, so
        ''' without this flag a missing element would look like Date's default value.
        ''' </summary>
        Private oCR_DTEFieldSpecified As Boolean
        
        Private fCLT_REF_NBRField As String
        
        Private aNTP_CDEField As String
        
        ''' <summary>
        ''' A Decimal defaults to 0, so ANM_CNTFieldSpecified is the only way to tell a real zero
        ''' from a missing value.
        ''' </summary>
        Private aNM_CNTField As Decimal
        
        ''' <summary>
        ''' Example: ANM_CNT = 0 with this flag False writes no element, while the same value with
        ''' the flag True writes &lt;ANM_CNT&gt;0&lt;/ANM_CNT&gt;.
        ''' </summary>
        Private aNM_CNTFieldSpecified As Boolean
        
        Private aNM_WGHField As Decimal
        
        Private aNM_WGHFieldSpecified As Boolean
        
        Public Property SSTT_CDE() As String
            Get
                Return Me.sSTT_CDEField
            End Get
            Set
                Me.sSTT_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property does not touch OCR_DTESpecified. Code that builds an instance by
        ''' hand must set both, or the date is silently dropped on serialization.
        ''' </summary>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer links this flag to OCR_DTE purely by the name pattern member +
        ''' "Specified". Renaming either property breaks the link without any error, and the date is
        ''' then always written. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OCR_DTESpecified() As Boolean
            Get
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set
                Me.oCR_DTEFieldSpecified = value
            End Set
        End Property
        
        Public Property FCLT_REF_NBR() As String
            Get
                Return Me.fCLT_REF_NBRField
            End Get
            Set
                Me.fCLT_REF_NBRField = value
            End Set
        End Property
        
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as xs:decimal, so a fractional value from the service keeps its precision; no
        ''' rounding happens here.
        ''' </summary>
        Public Property ANM_CNT() As Decimal
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization this is True only when an ANM_CNT element was present. Check it
        ''' before trusting ANM_CNT, because an absent element leaves ANM_CNT at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_CNTSpecified() As Boolean
            Get
                Return Me.aNM_CNTFieldSpecified
            End Get
            Set
                Me.aNM_CNTFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same optional-Decimal contract as ANM_CNT: the value is written only while
        ''' ANM_WGHSpecified is True.
        ''' </summary>
        Public Property ANM_WGH() As Decimal
            Get
                Return Me.aNM_WGHField
            End Get
            Set
                Me.aNM_WGHField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The companion flag for ANM_WGH, matched by name. It must keep the exact spelling
        ''' ANM_WGHSpecified for XmlSerializer to use it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_WGHSpecified() As Boolean
            Get
                Return Me.aNM_WGHFieldSpecified
            End Get
            Set
                Me.aNM_WGHFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A named (non-anonymous) request type. The date range and facility reference go out as child
    ''' elements, and every caller-context member goes out as an attribute of the request element.
    ''' The namespace literal is split with &amp; only for line continuation, so any edit must keep
    ''' the joined text unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughteringStatisticsOv"& _ 
        "erviewExportRequest")>  _
    Public Class SlaughteringStatisticsOverviewExportRequest
        
        ''' <summary>
        ''' DTE_FRM and DTE_TO have no Specified companion, so both are always written. An unset
        ''' value goes out as Date's default, 0001-01-01T00:00:00, so callers should assign both
        ''' bounds.
        ''' </summary>
        Private dTE_FRMField As Date
        
        Private dTE_TOField As Date
        
        ''' <summary>
        ''' Optional filter: a Nothing value produces no FCLT_REF_NBR element in the request.
        ''' </summary>
        Private fCLT_REF_NBRField As String
        
        Private userField As String
        
        ''' <summary>
        ''' An Integer defaults to 0, so resultIndexFieldSpecified decides whether the ResultIndex
        ''' attribute appears at all.
        ''' </summary>
        Private resultIndexField As Integer
        
        ''' <summary>
        ''' Example: ResultIndex = 2 alone sends no attribute. With this flag also True, the element
        ''' carries ResultIndex="2".
        ''' </summary>
        Private resultIndexFieldSpecified As Boolean
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        ''' <summary>
        ''' Sent verbatim as an attribute; this class neither builds nor checks the token.
        ''' </summary>
        Private securityTokenField As String
        
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property
        
        Public Property DTE_TO() As Date
            Get
                Return Me.dTE_TOField
            End Get
            Set
                Me.dTE_TOField = value
            End Set
        End Property
        
        Public Property FCLT_REF_NBR() As String
            Get
                Return Me.fCLT_REF_NBRField
            End Get
            Set
                Me.fCLT_REF_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute puts the value on the request element as User="…" instead of in a child
        ''' element. The attribute name is taken from the property name, so renaming the property
        ''' changes the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlSerializer Specified convention applies to attributes as well as elements: this
        ''' value is written only while ResultIndexSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. Only its effect on ResultIndex is visible
        ''' in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' OnBehalfRole and OnBehalfEntity are written independently. Setting only one of them
        ''' sends only that attribute, and pairing them is left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passed through as text; no language code is validated here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the statistics request, minus the facility reference. Code that fills one can
    ''' follow the same pattern for the other: dates as elements, context as attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughteringFacilitiesOverv"& _ 
        "iewExportRequest")>  _
    Public Class SlaughteringFacilitiesOverviewExportRequest
        
        ''' <summary>
        ''' With no Specified flag, both range bounds are always serialized. Unassigned bounds go
        ''' out as Date's minimum value rather than being left out.
        ''' </summary>
        Private dTE_FRMField As Date
        
        Private dTE_TOField As Date
        
        Private userField As String
        
        ''' <summary>
        ''' ResultIndex follows the same rule as elsewhere: its attribute appears only when
        ''' resultIndexFieldSpecified is True.
        ''' </summary>
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' OnBehalfRole, OnBehalfEntity, UserLanguage and SecurityToken are strings, so each is
        ''' omitted from the XML when Nothing.
        ''' </summary>
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        Private securityTokenField As String
        
        ''' <summary>
        ''' Written as a child element, unlike in the slaughter-file request, where the same-named
        ''' members are attributes.
        ''' </summary>
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property
        
        Public Property DTE_TO() As Date
            Get
                Return Me.dTE_TOField
            End Get
            Set
                Me.dTE_TOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Becomes the User attribute on the request element; the serialized name follows the
        ''' property name.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must keep the ResultIndex + "Specified" spelling so XmlSerializer pairs it with
        ''' ResultIndex.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every property here, including the dates, is an XmlAttribute, so the request serializes as a
    ''' single element with no children. The namespace concatenates an empty string at the end,
    ''' which leaves the URI text unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileExportRequest"& _ 
        "")>  _
    Public Class SlaughterFileExportRequest
        
        Private userField As String
        
        ''' <summary>
        ''' REF_NBR is an attribute, so it cannot repeat. One request carries at most one reference.
        ''' </summary>
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' ResultIndex is sent only when resultIndexFieldSpecified is True; the value 0 alone is
        ''' never enough to produce the attribute.
        ''' </summary>
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        Private securityTokenField As String
        
        ''' <summary>
        ''' DTE_FRM and DTE_TO are Date attributes with no Specified flag, so both attributes are
        ''' always present. An unassigned date is written as 0001-01-01T00:00:00.
        ''' </summary>
        Private dTE_FRMField As Date
        
        Private dTE_TOField As Date
        
        ''' <summary>
        ''' Note the name FCLT_NBR here, versus FCLT_REF_NBR in the overview requests. The service
        ''' sees different attribute names, so the two are not interchangeable.
        ''' </summary>
        Private fCLT_NBRField As String
        
        ''' <summary>
        ''' Held and sent as text. Any flag convention (for example a single letter) is up to the
        ''' caller, since nothing here checks the value.
        ''' </summary>
        Private dETAIL_INFO_FLGField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is an attribute, the date travels as DTE_FRM="…" on the request element,
        ''' not as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DTE_TO() As Date
            Get
                Return Me.dTE_TOField
            End Get
            Set
                Me.dTE_TOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FCLT_NBR() As String
            Get
                Return Me.fCLT_NBRField
            End Get
            Set
                Me.fCLT_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the attribute entirely, so the service receives no DETAIL_INFO_FLG at all
        ''' rather than an empty value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DETAIL_INFO_FLG() As String
            Get
                Return Me.dETAIL_INFO_FLGField
            End Get
            Set
                Me.dETAIL_INFO_FLGField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result container: a repeated list of observation rows, plus ReturnMessage and ReturnCode
    ''' attributes on the enclosing element. It is a named schema type, so it can appear as a root
    ''' or typed element in the service response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterLotObservations")>  _
    Public Class SlaughterLotObservationsExport
        
        ''' <summary>
        ''' Filled by XmlSerializer from every SlaughterLotObservations child element. On write, a
        ''' Nothing array produces no child elements.
        ''' </summary>
        Private slaughterLotObservationsField() As SlaughterLotObservationsExportSlaughterLotObservations
        
        Private returnMessageField As String
        
        Private returnCodeField As String
        
        ''' <summary>
        ''' XmlElement on an array writes each entry as a sibling SlaughterLotObservations element
        ''' directly under the parent, with no wrapper. This differs from InputItems further down,
        ''' which uses XmlArrayItem and gets a wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterLotObservations")>  _
        Public Property SlaughterLotObservations() As SlaughterLotObservationsExportSlaughterLotObservations()
            Get
                Return Me.slaughterLotObservationsField
            End Get
            Set
                Me.slaughterLotObservationsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReturnMessage and ReturnCode are attributes on the container element. Both are kept as
        ''' raw strings, so callers compare codes as text.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnMessage() As String
            Get
                Return Me.returnMessageField
            End Get
            Set
                Me.returnMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline item type for one observation row. Its namespace, split across two literals, must
    ''' equal the parent's namespace for the rows to bind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterLotObserv"& _ 
        "ations")>  _
    Public Class SlaughterLotObservationsExportSlaughterLotObservations
        
        Private sLLO_REF_NBRField As String
        
        Private workingReferenceField As String
        
        Private observationField As String
        
        Private observationCategoryField As String
        
        Private userIDField As String
        
        ''' <summary>
        ''' dateField is a non-nullable Date, so dateFieldSpecified records whether a Date element
        ''' actually arrived.
        ''' </summary>
        Private dateField As Date
        
        Private dateFieldSpecified As Boolean
        
        Private commentField As String
        
        ''' <summary>
        ''' Not a companion flag, despite the name: this is a real Boolean data element, written and
        ''' read like any other member.
        ''' </summary>
        Private reasonOfRejectionSpecified1Field As Boolean
        
        Private organField As String
        
        Private animalCountField As String
        
        Private organCountField As String
        
        Private weightField As String
        
        Private securityTokenField As String
        
        Public Property SLLO_REF_NBR() As String
            Get
                Return Me.sLLO_REF_NBRField
            End Get
            Set
                Me.sLLO_REF_NBRField = value
            End Set
        End Property
        
        Public Property WorkingReference() As String
            Get
                Return Me.workingReferenceField
            End Get
            Set
                Me.workingReferenceField = value
            End Set
        End Property
        
        Public Property Observation() As String
            Get
                Return Me.observationField
            End Get
            Set
                Me.observationField = value
            End Set
        End Property
        
        Public Property ObservationCategory() As String
            Get
                Return Me.observationCategoryField
            End Get
            Set
                Me.observationCategoryField = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Date keyword. The XML element name is still Date, taken from the
        ''' property name.
        ''' </summary>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' True after reading only if a Date element was present. When it is False, [Date] holds
        ''' Date's default value and should not be shown as a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement attribute fixes the wire name as ReasonOfRejectionSpecified, independent
        ''' of the property name. The property is not XmlIgnore'd and is a Boolean, so on write it
        ''' is always emitted as true or false. Keep the attribute if the property is renamed, or
        ''' the element name changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ReasonOfRejectionSpecified")>  _
        Public Property ReasonOfRejectionSpecified1() As Boolean
            Get
                Return Me.reasonOfRejectionSpecified1Field
            End Get
            Set
                Me.reasonOfRejectionSpecified1Field = value
            End Set
        End Property
        
        Public Property Organ() As String
            Get
                Return Me.organField
            End Get
            Set
                Me.organField = value
            End Set
        End Property
        
        ''' <summary>
        ''' AnimalCount, OrganCount and Weight are strings, not numbers. The service's text passes
        ''' through unparsed, and any numeric conversion and its failure handling fall to the
        ''' caller.
        ''' </summary>
        Public Property AnimalCount() As String
            Get
                Return Me.animalCountField
            End Get
            Set
                Me.animalCountField = value
            End Set
        End Property
        
        Public Property OrganCount() As String
            Get
                Return Me.organCountField
            End Get
            Set
                Me.organCountField = value
            End Set
        End Property
        
        Public Property Weight() As String
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other members of this row, SecurityToken is an XmlAttribute, so it sits on
        ''' each SlaughterLotObservations element rather than inside it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that sends a list of filter items, each with a reference, an optional date range and
    ''' a facility number, plus caller context as attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterLotObservatio"& _ 
        "ns")>  _
    Public Class ExportSlaughterLotObservationsRequest
        
        ''' <summary>
        ''' Each entry becomes one ObservationExportRequestItems element in the serialized request.
        ''' </summary>
        Private inputItemsField() As ArrayOfArrayOfObservationExportRequestItemsObservationExportRequestItemsObservationExportRequestItems
        
        Private userField As String
        
        Private rESULTINDEXField As Integer
        
        Private rESULTINDEXFieldSpecified As Boolean
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        ''' <summary>
        ''' XmlArrayItem wraps the list: two entries serialize as
        ''' &lt;InputItems&gt;&lt;ObservationExportRequestItems&gt;…&lt;/ObservationExportRequestItems&gt;&lt;ObservationExportRequestItems&gt;…&lt;/ObservationExportRequestItems&gt;&lt;/InputItems&gt;.
        ''' A Nothing array writes no InputItems element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ObservationExportRequestItems")>  _
        Public Property InputItems() As ArrayOfArrayOfObservationExportRequestItemsObservationExportRequestItemsObservationExportRequestItems()
            Get
                Return Me.inputItemsField
            End Get
            Set
                Me.inputItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute name is the uppercase RESULTINDEX. XML names are case-sensitive, so this
        ''' differs from the ResultIndex attribute the other requests send.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property RESULTINDEX() As Integer
            Get
                Return Me.rESULTINDEXField
            End Get
            Set
                Me.rESULTINDEXField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with RESULTINDEX by exact name. With this flag False, the RESULTINDEX attribute is
        ''' left out whatever its value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RESULTINDEXSpecified() As Boolean
            Get
                Return Me.rESULTINDEXFieldSpecified
            End Get
            Set
                Me.rESULTINDEXFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One filter item inside InputItems. Both dates are optional here, unlike the always-sent
    ''' ranges on the overview requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughte"& _ 
        "rLotObservations")>  _
    Public Class ArrayOfArrayOfObservationExportRequestItemsObservationExportRequestItemsObservationExportRequestItems
        
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' Example: set DTE_FRM and DTE_FRMSpecified = True, but leave DTE_TOSpecified False. The
        ''' item then carries only a DTE_FRM element, a lower bound with no upper bound.
        ''' </summary>
        Private dTE_FRMField As Date
        
        Private dTE_FRMFieldSpecified As Boolean
        
        Private dTE_TOField As Date
        
        Private dTE_TOFieldSpecified As Boolean
        
        Private fCLT_NBRField As String
        
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while DTE_FRMSpecified is True; assigning a date here does not set that
        ''' flag.
        ''' </summary>
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_FRMSpecified() As Boolean
            Get
                Return Me.dTE_FRMFieldSpecified
            End Get
            Set
                Me.dTE_FRMFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while DTE_TOSpecified is True; by default the flag is False and no DTE_TO
        ''' element is sent.
        ''' </summary>
        Public Property DTE_TO() As Date
            Get
                Return Me.dTE_TOField
            End Get
            Set
                Me.dTE_TOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The companion flag for DTE_TO. XmlIgnore keeps it out of the XML, and XmlSerializer
        ''' finds it through the DTE_TO + "Specified" name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_TOSpecified() As Boolean
            Get
                Return Me.dTE_TOFieldSpecified
            End Get
            Set
                Me.dTE_TOFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' FCLT_NBR is a string element, so it is left out of the item when Nothing.
        ''' </summary>
        Public Property FCLT_NBR() As String
            Get
                Return Me.fCLT_NBRField
            End Get
            Set
                Me.fCLT_NBRField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request carrying a flat list of SNUN_CDE/YER pairs plus the usual caller-context attributes.
    ''' SecurityToken is declared before ResultIndex here, but as attributes their order has no
    ''' meaning in XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/WaterManureAllocationExportR"& _ 
        "equestSchema")>  _
    Public Class WaterManureAllocationExportRequest
        
        ''' <summary>
        ''' Each array entry serializes as its own WaterManureAllocation element.
        ''' </summary>
        Private waterManureAllocationField() As WaterManureAllocationExportRequestWaterManureAllocation
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        ''' <summary>
        ''' With XmlElement, entries appear as repeated WaterManureAllocation siblings directly
        ''' under the request, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("WaterManureAllocation")>  _
        Public Property WaterManureAllocation() As WaterManureAllocationExportRequestWaterManureAllocation()
            Get
                Return Me.waterManureAllocationField
            End Get
            Set
                Me.waterManureAllocationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in the other requests, the ResultIndex attribute is only sent while this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline type for one allocation entry. It holds two strings and nothing more.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/WaterManureA"& _ 
        "llocationExportRequestSchema")>  _
    Public Class WaterManureAllocationExportRequestWaterManureAllocation
        
        Private sNUN_CDEField As String
        
        ''' <summary>
        ''' YER is a string, so no numeric or range check happens in this class; whatever text is
        ''' set is sent.
        ''' </summary>
        Private yERField As String
        
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        Public Property YER() As String
            Get
                Return Me.yERField
            End Get
            Set
                Me.yERField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request whose filter is a single nested RetaggingNotification element, not a list. The
    ''' context attributes match the other requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationOvervie"& _ 
        "wExportRequestSchema")>  _
    Public Class RetaggingNotificationOverviewExportRequest
        
        ''' <summary>
        ''' A single object, not an array. A Nothing value writes no RetaggingNotification element,
        ''' so the request then carries no filter criteria.
        ''' </summary>
        Private retaggingNotificationField As RetaggingNotificationOverviewExportRequestRetaggingNotification
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        Public Property RetaggingNotification() As RetaggingNotificationOverviewExportRequestRetaggingNotification
            Get
                Return Me.retaggingNotificationField
            End Get
            Set
                Me.retaggingNotificationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filter criteria for the retagging request: string codes, a Long identifier, and two date
    ''' ranges whose bounds are each optional.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNoti"& _ 
        "ficationOverviewExportRequestSchema")>  _
    Public Class RetaggingNotificationOverviewExportRequestRetaggingNotification
        
        ''' <summary>
        ''' A Long defaults to 0, so nOTF_IDFieldSpecified is what makes NOTF_ID optional.
        ''' </summary>
        Private nOTF_IDField As Long
        
        ''' <summary>
        ''' Example: NOTF_ID = 15 with this flag False sends no NOTF_ID element; with the flag True
        ''' it sends &lt;NOTF_ID&gt;15&lt;/NOTF_ID&gt;.
        ''' </summary>
        Private nOTF_IDFieldSpecified As Boolean
        
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        Private nOST_CDEField As String
        
        ''' <summary>
        ''' OCR_DTE_FRM and OCR_DTE_TO each have their own flag, so either bound can be sent alone.
        ''' </summary>
        Private oCR_DTE_FRMField As Date
        
        Private oCR_DTE_FRMFieldSpecified As Boolean
        
        Private oCR_DTE_TOField As Date
        
        Private oCR_DTE_TOFieldSpecified As Boolean
        
        Private rEF_NBRField As String
        
        Private pATY_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private aNML_CDEField As String
        
        ''' <summary>
        ''' USR_CRE_DTE_FRM is optional through uSR_CRE_DTE_FRMFieldSpecified, like the other dates
        ''' in this class.
        ''' </summary>
        Private uSR_CRE_DTE_FRMField As Date
        
        Private uSR_CRE_DTE_FRMFieldSpecified As Boolean
        
        ''' <summary>
        ''' uSR_CRE_DTE_TOField has no companion flag, so USR_CRE_DTE_TO is always serialized. When
        ''' never assigned, it goes out as Date's default value, unlike its FRM partner, which can
        ''' be left out.
        ''' </summary>
        Private uSR_CRE_DTE_TOField As Date
        
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NOTF_IDSpecified() As Boolean
            Get
                Return Me.nOTF_IDFieldSpecified
            End Get
            Set
                Me.nOTF_IDFieldSpecified = value
            End Set
        End Property
        
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        Public Property NOST_CDE() As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set
                Me.nOST_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only while OCR_DTE_FRMSpecified is True.
        ''' </summary>
        Public Property OCR_DTE_FRM() As Date
            Get
                Return Me.oCR_DTE_FRMField
            End Get
            Set
                Me.oCR_DTE_FRMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OCR_DTE_FRMSpecified() As Boolean
            Get
                Return Me.oCR_DTE_FRMFieldSpecified
            End Get
            Set
                Me.oCR_DTE_FRMFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only while OCR_DTE_TOSpecified is True.
        ''' </summary>
        Public Property OCR_DTE_TO() As Date
            Get
                Return Me.oCR_DTE_TOField
            End Get
            Set
                Me.oCR_DTE_TOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OCR_DTE_TOSpecified() As Boolean
            Get
                Return Me.oCR_DTE_TOFieldSpecified
            End Get
            Set
                Me.oCR_DTE_TOFieldSpecified = value
            End Set
        End Property
        
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        Public Property PATY_CDE() As String
            Get
                Return Me.pATY_CDEField
            End Get
            Set
                Me.pATY_CDEField = value
            End Set
        End Property
        
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = value
            End Set
        End Property
        
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        Public Property ANML_CDE() As String
            Get
                Return Me.aNML_CDEField
            End Get
            Set
                Me.aNML_CDEField = value
            End Set
        End Property
        
        Public Property USR_CRE_DTE_FRM() As Date
            Get
                Return Me.uSR_CRE_DTE_FRMField
            End Get
            Set
                Me.uSR_CRE_DTE_FRMField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Governs only USR_CRE_DTE_FRM. No flag governs USR_CRE_DTE_TO.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property USR_CRE_DTE_FRMSpecified() As Boolean
            Get
                Return Me.uSR_CRE_DTE_FRMFieldSpecified
            End Get
            Set
                Me.uSR_CRE_DTE_FRMFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Specified pair, this element appears in every serialized RetaggingNotification.
        ''' </summary>
        Public Property USR_CRE_DTE_TO() As Date
            Get
                Return Me.uSR_CRE_DTE_TOField
            End Get
            Set
                Me.uSR_CRE_DTE_TOField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the retagging request: one nested MarkingSeries criteria element, plus user,
    ''' token, result index, on-behalf and language attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesOverviewExportR"& _ 
        "equestSchema")>  _
    Public Class MarkingSeriesOverviewExportRequest
        
        Private markingSeriesField As MarkingSeriesOverviewExportRequestMarkingSeries
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        ''' <summary>
        ''' Written as a single MarkingSeries child element; a Nothing value leaves it out.
        ''' </summary>
        Public Property MarkingSeries() As MarkingSeriesOverviewExportRequestMarkingSeries
            Get
                Return Me.markingSeriesField
            End Get
            Set
                Me.markingSeriesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ResultIndex attribute is emitted only when this flag is True, as in every other
        ''' request in this namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
    End Class
    
End Namespace
