' Declares XML-serializable data classes that XmlSerializer turns into request messages for
' several export services, plus one risk export message that also carries ReturnCode and
' ReturnMessage attributes. Each class maps to its own schema namespace through XmlTypeAttribute.
' Each top-level request class carries the caller attributes User, SecurityToken, OnBehalfRole,
' OnBehalfEntity and UserLanguage, and one or more nested criteria objects. The criteria classes
' are marked AnonymousType, so they serialize only as inline elements under their parent. No class
' holds logic: every property only reads or writes its private backing field. Value-type members
' that have a companion Specified property are sent only when the caller sets both the value and
' that flag before serializing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' Criteria element for a movement notification overview export. NOTF_ID is a Long with no
    ''' Specified companion, so it is always written, as 0 when never assigned. The four dates are
    ''' written only when their Specified flags are True. String members left as Nothing are omitted
    ''' from the output. DebuggerStepThrough makes the debugger step over these accessors rather
    ''' than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationOverviewExportRequestSchema")>
    Public Class MovementNotificationOverviewExportRequestMovementNotification

        ''' <summary>
        ''' Always serialized: a new instance sends NOTF_ID as 0, because Long has no null state and
        ''' no flag suppresses it.
        ''' </summary>
        Private nOTF_IDField As Long

        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        Private nOST_CDEField As String

        Private dTE_FRMField As Date

        ''' <summary>
        ''' XmlSerializer reads this through DTE_FRMSpecified. False drops the DTE_FRM element even
        ''' when dTE_FRMField holds a date, and deserializing sets it True only when the element was
        ''' present.
        ''' </summary>
        Private dTE_FRMFieldSpecified As Boolean

        Private dTE_TOField As Date

        ''' <summary>
        ''' Pairs with dTE_TOField in the same way that dTE_FRMFieldSpecified pairs with
        ''' dTE_FRMField.
        ''' </summary>
        Private dTE_TOFieldSpecified As Boolean

        Private rEF_NBRField As String

        Private dOC_NBRField As String

        Private lIC_PLTField As String

        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        Private pATY_CDE_TRSField As String

        Private fCLT_CDEField As String

        Private zIPField As String

        Private aNML_REF_NBRField As String

        Private uPD_DTE_FRMField As Date

        ''' <summary>
        ''' Gates uPD_DTE_FRMField. For example, setting UPD_DTE_FRM to a date but leaving this
        ''' False yields XML with no UPD_DTE_FRM element at all.
        ''' </summary>
        Private uPD_DTE_FRMFieldSpecified As Boolean

        Private uPD_DTE_TOField As Date

        ''' <summary>
        ''' Gates uPD_DTE_TOField in the same way. The two UPD flags are independent, so one date
        ''' can be sent without the other.
        ''' </summary>
        Private uPD_DTE_TOFieldSpecified As Boolean

        Private sNUN_CDEField As String

        ''' <summary>
        ''' Each public property passes straight through to its backing field with no validation.
        ''' The property name becomes the element name, because no XmlElementAttribute renames it.
        ''' </summary>
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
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
        ''' A Date serializes in XmlSerializer's default dateTime form, so the value's Kind decides
        ''' whether an offset, a Z or no zone suffix is written.
        ''' </summary>
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it with
        ''' DTE_FRM by the name pattern "member name plus Specified", so renaming either property
        ''' silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DTE_FRMSpecified() As Boolean
            Get
                Return Me.dTE_FRMFieldSpecified
            End Get
            Set
                Me.dTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when DTE_TOSpecified is True. After deserialization without a DTE_TO element
        ''' it holds the default Date value.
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
        ''' Follows the same convention as DTE_FRMSpecified. A False value after reading means the
        ''' DTE_TO element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DTE_TOSpecified() As Boolean
            Get
                Return Me.dTE_TOFieldSpecified
            End Get
            Set
                Me.dTE_TOFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Strings here are written as elements when non-Nothing. An empty string still produces an
        ''' empty element, while Nothing produces none.
        ''' </summary>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property

        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property

        Public Property LIC_PLT() As String
            Get
                Return Me.lIC_PLTField
            End Get
            Set
                Me.lIC_PLTField = value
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

        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set
                Me.aNSB_CDEField = value
            End Set
        End Property

        Public Property PATY_CDE_TRS() As String
            Get
                Return Me.pATY_CDE_TRSField
            End Get
            Set
                Me.pATY_CDE_TRSField = value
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

        Public Property ZIP() As String
            Get
                Return Me.zIPField
            End Get
            Set
                Me.zIPField = value
            End Set
        End Property

        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set
                Me.aNML_REF_NBRField = value
            End Set
        End Property

        ''' <summary>
        ''' Only reaches the XML through UPD_DTE_FRMSpecified.
        ''' </summary>
        Public Property UPD_DTE_FRM() As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set
                Me.uPD_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this to True whenever UPD_DTE_FRM is assigned a value that must be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UPD_DTE_FRMSpecified() As Boolean
            Get
                Return Me.uPD_DTE_FRMFieldSpecified
            End Get
            Set
                Me.uPD_DTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Only reaches the XML through UPD_DTE_TOSpecified.
        ''' </summary>
        Public Property UPD_DTE_TO() As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set
                Me.uPD_DTE_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' Name-matched companion of UPD_DTE_TO, ignored as XML content itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UPD_DTE_TOSpecified() As Boolean
            Get
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set
                Me.uPD_DTE_TOFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing value is left out rather than written as an empty element.
        ''' </summary>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request wrapper for a facility overview export. Facility criteria are repeated child
    ''' elements, and the caller fields and ResultIndex become attributes on the root element, not
    ''' child elements. The namespace string is split across two literals joined with &amp;. The
    ''' compiler folds them into one constant, so an edit must keep the joined text intact.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FacilityOverviewExportRequestSchem" &
        "a")>
    Public Class FacilityOverviewExportRequest

        ''' <summary>
        ''' Holds the Facility criteria. Nothing, or an empty array, writes no Facility elements.
        ''' </summary>
        Private facilityField() As FacilityOverviewExportRequestFacility

        Private userField As String

        Private securityTokenField As String

        Private resultIndexField As Integer

        ''' <summary>
        ''' Controls whether the ResultIndex attribute is emitted at all. False leaves it out even
        ''' when resultIndexField is nonzero.
        ''' </summary>
        Private resultIndexFieldSpecified As Boolean

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        ''' <summary>
        ''' XmlElementAttribute on an array flattens it: each item becomes its own Facility element
        ''' directly under the root, with no wrapping array element. For example, three items yield
        ''' three sibling Facility elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Facility")>
        Public Property Facility() As FacilityOverviewExportRequestFacility()
            Get
                Return Me.facilityField
            End Get
            Set
                Me.facilityField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an XML attribute of the request element. A Nothing value omits the
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        ''' <summary>
        ''' Written verbatim as an attribute value. No encoding or masking happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer attribute that defaults to 0. It reaches the XML only when ResultIndexSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this to True together with ResultIndex. Deserializing sets it True only when the
        ''' attribute was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute of the request element. It is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute of the request element. It is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute of the request element. It is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Facility criteria, nested and anonymous within the facility request schema. Its one Boolean
    ''' and both UPD dates are optional through Specified companions. Every other member is a string
    ''' that disappears from the XML when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FacilityOverviewExport" &
        "RequestSchema")>
    Public Class FacilityOverviewExportRequestFacility

        Private fATP_CDEField As String

        Private cDEField As String

        Private iNCLUDINGSTOPPEDFACILITIESFLAGField As Boolean

        ''' <summary>
        ''' Lets the Boolean have three outcomes. With this False nothing is written. With it True
        ''' the element is written as true or false from iNCLUDINGSTOPPEDFACILITIESFLAGField.
        ''' </summary>
        Private iNCLUDINGSTOPPEDFACILITIESFLAGFieldSpecified As Boolean

        Private nAMField As String

        Private rEF_NBRField As String

        Private eXT_REF_NBRField As String

        Private sTRField As String

        Private zIPField As String

        Private cTRY_CDEField As String

        Private pRUN_REF_NBRField As String

        Private aNTP_CDEField As String

        Private uPD_DTE_FRMField As Date

        ''' <summary>
        ''' Gates uPD_DTE_FRMField, following the same rule as the movement criteria.
        ''' </summary>
        Private uPD_DTE_FRMFieldSpecified As Boolean

        Private uPD_DTE_TOField As Date

        ''' <summary>
        ''' Gates uPD_DTE_TOField, independently of the UPD_DTE_FRM flag.
        ''' </summary>
        Private uPD_DTE_TOFieldSpecified As Boolean

        Private pATY_CDE_LIAField As String

        Public Property FATP_CDE() As String
            Get
                Return Me.fATP_CDEField
            End Get
            Set
                Me.fATP_CDEField = value
            End Set
        End Property

        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as xs:boolean text, either "true" or "false", but only when
        ''' INCLUDINGSTOPPEDFACILITIESFLAGSpecified is True.
        ''' </summary>
        Public Property INCLUDINGSTOPPEDFACILITIESFLAG() As Boolean
            Get
                Return Me.iNCLUDINGSTOPPEDFACILITIESFLAGField
            End Get
            Set
                Me.iNCLUDINGSTOPPEDFACILITIESFLAGField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True to send even a true flag. Leaving it False while setting the flag to
        ''' True sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property INCLUDINGSTOPPEDFACILITIESFLAGSpecified() As Boolean
            Get
                Return Me.iNCLUDINGSTOPPEDFACILITIESFLAGFieldSpecified
            End Get
            Set
                Me.iNCLUDINGSTOPPEDFACILITIESFLAGFieldSpecified = value
            End Set
        End Property

        Public Property NAM() As String
            Get
                Return Me.nAMField
            End Get
            Set
                Me.nAMField = value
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

        Public Property EXT_REF_NBR() As String
            Get
                Return Me.eXT_REF_NBRField
            End Get
            Set
                Me.eXT_REF_NBRField = value
            End Set
        End Property

        Public Property STR() As String
            Get
                Return Me.sTRField
            End Get
            Set
                Me.sTRField = value
            End Set
        End Property

        Public Property ZIP() As String
            Get
                Return Me.zIPField
            End Get
            Set
                Me.zIPField = value
            End Set
        End Property

        Public Property CTRY_CDE() As String
            Get
                Return Me.cTRY_CDEField
            End Get
            Set
                Me.cTRY_CDEField = value
            End Set
        End Property

        Public Property PRUN_REF_NBR() As String
            Get
                Return Me.pRUN_REF_NBRField
            End Get
            Set
                Me.pRUN_REF_NBRField = value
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
        ''' Dropped from the XML unless UPD_DTE_FRMSpecified is True.
        ''' </summary>
        Public Property UPD_DTE_FRM() As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set
                Me.uPD_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Name-matched companion of UPD_DTE_FRM.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UPD_DTE_FRMSpecified() As Boolean
            Get
                Return Me.uPD_DTE_FRMFieldSpecified
            End Get
            Set
                Me.uPD_DTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Dropped from the XML unless UPD_DTE_TOSpecified is True.
        ''' </summary>
        Public Property UPD_DTE_TO() As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set
                Me.uPD_DTE_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' Name-matched companion of UPD_DTE_TO.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UPD_DTE_TOSpecified() As Boolean
            Get
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set
                Me.uPD_DTE_TOFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Last criteria member. A Nothing value omits the element.
        ''' </summary>
        Public Property PATY_CDE_LIA() As String
            Get
                Return Me.pATY_CDE_LIAField
            End Get
            Set
                Me.pATY_CDE_LIAField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request wrapper for a change notification overview export. Unlike the facility request, it
    ''' holds a single ChangeNotification child rather than an array, so one criteria block goes in
    ''' each request. It carries the same caller attributes and the same optional ResultIndex.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationOverviewExportRequestSchema")>
    Public Class ChangeNotificationOverviewExportRequest

        ''' <summary>
        ''' The single nested criteria object. Nothing omits the ChangeNotification element
        ''' entirely.
        ''' </summary>
        Private changeNotificationField As ChangeNotificationOverviewExportRequestChangeNotification

        Private userField As String

        Private securityTokenField As String

        Private resultIndexField As Integer

        ''' <summary>
        ''' Gates the ResultIndex attribute in the same way as on the facility request.
        ''' </summary>
        Private resultIndexFieldSpecified As Boolean

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        ''' <summary>
        ''' With no XmlElementAttribute, the element name comes from the property name
        ''' ChangeNotification.
        ''' </summary>
        Public Property ChangeNotification() As ChangeNotificationOverviewExportRequestChangeNotification
            Get
                Return Me.changeNotificationField
            End Get
            Set
                Me.changeNotificationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        ''' <summary>
        ''' Emitted only when ResultIndexSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion flag for ResultIndex, excluded from the XML itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Change notification criteria. Here NOTF_ID has a Specified companion, so an unset id is
    ''' omitted rather than sent as 0 as in the movement criteria. It has two date pairs,
    ''' OCR_DTE_FRM/OCR_DTE_TO and DTE_FRM/DTE_TO, and each date is gated by its own flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationOver" &
        "viewExportRequestSchema")>
    Public Class ChangeNotificationOverviewExportRequestChangeNotification

        Private nOTF_IDField As Long

        ''' <summary>
        ''' Makes NOTF_ID optional. For example, NOTF_ID set to 42 with this flag False sends no
        ''' NOTF_ID element.
        ''' </summary>
        Private nOTF_IDFieldSpecified As Boolean

        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        Private nOST_CDEField As String

        Private oCR_DTE_FRMField As Date

        ''' <summary>
        ''' Gates oCR_DTE_FRMField.
        ''' </summary>
        Private oCR_DTE_FRMFieldSpecified As Boolean

        Private oCR_DTE_TOField As Date

        ''' <summary>
        ''' Gates oCR_DTE_TOField, independently of the OCR_DTE_FRM flag.
        ''' </summary>
        Private oCR_DTE_TOFieldSpecified As Boolean

        Private rEF_NBRField As String

        Private aNTP_CDEField As String

        Private zIPField As String

        Private nORS_CDEField As String

        Private pATY_CDEField As String

        Private fCLT_CDEField As String

        Private sNUN_CDEField As String

        Private aNML_CDEField As String

        Private aTRB_CDEField As String

        Private dTE_FRMField As Date

        ''' <summary>
        ''' Gates dTE_FRMField, separately from the OCR flags.
        ''' </summary>
        Private dTE_FRMFieldSpecified As Boolean

        Private dTE_TOField As Date

        ''' <summary>
        ''' Gates dTE_TOField.
        ''' </summary>
        Private dTE_TOFieldSpecified As Boolean

        ''' <summary>
        ''' Written only when NOTF_IDSpecified is True.
        ''' </summary>
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
            End Set
        End Property

        ''' <summary>
        ''' Name-matched companion of NOTF_ID. Renaming either breaks the pairing without a compile
        ''' error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
        ''' Sent only with OCR_DTE_FRMSpecified set to True.
        ''' </summary>
        Public Property OCR_DTE_FRM() As Date
            Get
                Return Me.oCR_DTE_FRMField
            End Get
            Set
                Me.oCR_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of OCR_DTE_FRM.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OCR_DTE_FRMSpecified() As Boolean
            Get
                Return Me.oCR_DTE_FRMFieldSpecified
            End Get
            Set
                Me.oCR_DTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only with OCR_DTE_TOSpecified set to True.
        ''' </summary>
        Public Property OCR_DTE_TO() As Date
            Get
                Return Me.oCR_DTE_TOField
            End Get
            Set
                Me.oCR_DTE_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of OCR_DTE_TO.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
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

        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property

        Public Property ZIP() As String
            Get
                Return Me.zIPField
            End Get
            Set
                Me.zIPField = value
            End Set
        End Property

        Public Property NORS_CDE() As String
            Get
                Return Me.nORS_CDEField
            End Get
            Set
                Me.nORS_CDEField = value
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

        Public Property ATRB_CDE() As String
            Get
                Return Me.aTRB_CDEField
            End Get
            Set
                Me.aTRB_CDEField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only with DTE_FRMSpecified set to True.
        ''' </summary>
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of DTE_FRM.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DTE_FRMSpecified() As Boolean
            Get
                Return Me.dTE_FRMFieldSpecified
            End Get
            Set
                Me.dTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only with DTE_TOSpecified set to True.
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
        ''' Companion of DTE_TO. It is the last member of the criteria.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DTE_TOSpecified() As Boolean
            Get
                Return Me.dTE_TOFieldSpecified
            End Get
            Set
                Me.dTE_TOFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for an animal basic data export. It holds a flat list of Animal elements plus the
    ''' caller attributes. Unlike the overview requests, it has no ResultIndex attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalBasicDataExportRequestSchema")>
    Public Class AnimalBasicDataExportRequest

        ''' <summary>
        ''' Each item becomes one Animal element. Nothing sends none.
        ''' </summary>
        Private animalField() As AnimalBasicDataExportRequestAnimal

        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        ''' <summary>
        ''' Flattened array: items appear as sibling Animal elements directly under the request
        ''' root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalBasicDataExportRequestAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute of the request element. It is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute of the request element, written verbatim.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' One animal entry, holding only the string ANML_CDE. If that string is Nothing, an empty
    ''' Animal element is still written for the entry.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalBasicDataExportReq" &
        "uestSchema")>
    Public Class AnimalBasicDataExportRequestAnimal

        Private aNML_CDEField As String

        Public Property ANML_CDE() As String
            Get
                Return Me.aNML_CDEField
            End Get
            Set
                Me.aNML_CDEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Risk export message: Animal elements that each hold nested AnimalRiskInfo elements, plus the
    ''' User, SecurityToken, ReturnCode and ReturnMessage attributes. Its two nested classes declare
    ''' the same namespace as this class, so their member elements share it. Changing one namespace
    ''' string moves only that class's members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalRiskExport.xsd")>
    Public Class AnimalRiskExport

        ''' <summary>
        ''' Each item is one Animal element. Nothing means no Animal elements were present or none
        ''' are to be written.
        ''' </summary>
        Private animalField() As AnimalRiskExportAnimal

        Private userField As String

        Private securityTokenField As String

        ''' <summary>
        ''' Read from or written to an attribute. Nothing means the attribute is absent.
        ''' </summary>
        Private returnCodeField As String

        ''' <summary>
        ''' Read from or written to an attribute. Nothing means the attribute is absent.
        ''' </summary>
        Private returnMessageField As String

        ''' <summary>
        ''' Flattened array: each item is a sibling Animal element directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalRiskExportAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ReturnMessage() As String
            Get
                Return Me.returnMessageField
            End Get
            Set
                Me.returnMessageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One animal within the risk export. ANML_REF_NBR is an attribute of the Animal element, and
    ''' the risk entries are repeated child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalRiskExport.xsd")>
    Public Class AnimalRiskExportAnimal

        ''' <summary>
        ''' Zero or more AnimalRiskInfo entries for this animal.
        ''' </summary>
        Private animalRiskInfoField() As AnimalRiskExportAnimalAnimalRiskInfo

        Private aNML_REF_NBRField As String

        ''' <summary>
        ''' Flattened: each AnimalRiskInfo item is a direct child of Animal, with no wrapper
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AnimalRiskInfo")>
        Public Property AnimalRiskInfo() As AnimalRiskExportAnimalAnimalRiskInfo()
            Get
                Return Me.animalRiskInfoField
            End Get
            Set
                Me.animalRiskInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute here, whereas the movement criteria and the risk request send
        ''' ANML_REF_NBR as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set
                Me.aNML_REF_NBRField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single risk entry with five strings, two optional dates and two Booleans. Only the dates
    ''' have Specified companions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalRiskExport.xsd")>
    Public Class AnimalRiskExportAnimalAnimalRiskInfo

        Private aNRS_RIIM_CDEField As String

        Private aNRS_RIIM_NAMField As String

        Private aNRS_RIST_CDEField As String

        Private aNRS_RSST_CDEField As String

        Private aNRS_RIOG_CDEField As String

        Private aNRS_DTE_FRMField As Date

        ''' <summary>
        ''' Gates aNRS_DTE_FRMField. When reading, False means the element was absent.
        ''' </summary>
        Private aNRS_DTE_FRMFieldSpecified As Boolean

        Private aNRS_DTE_TOField As Date

        ''' <summary>
        ''' Gates aNRS_DTE_TOField in the same way.
        ''' </summary>
        Private aNRS_DTE_TOFieldSpecified As Boolean

        ''' <summary>
        ''' Has no Specified companion, so it is always written. A fresh instance sends false.
        ''' </summary>
        Private aNRS_SRSK_FLGField As Boolean

        ''' <summary>
        ''' Also always written. It is false unless set.
        ''' </summary>
        Private aNRS_ORSK_FLGField As Boolean

        Public Property ANRS_RIIM_CDE() As String
            Get
                Return Me.aNRS_RIIM_CDEField
            End Get
            Set
                Me.aNRS_RIIM_CDEField = value
            End Set
        End Property

        Public Property ANRS_RIIM_NAM() As String
            Get
                Return Me.aNRS_RIIM_NAMField
            End Get
            Set
                Me.aNRS_RIIM_NAMField = value
            End Set
        End Property

        Public Property ANRS_RIST_CDE() As String
            Get
                Return Me.aNRS_RIST_CDEField
            End Get
            Set
                Me.aNRS_RIST_CDEField = value
            End Set
        End Property

        Public Property ANRS_RSST_CDE() As String
            Get
                Return Me.aNRS_RSST_CDEField
            End Get
            Set
                Me.aNRS_RSST_CDEField = value
            End Set
        End Property

        Public Property ANRS_RIOG_CDE() As String
            Get
                Return Me.aNRS_RIOG_CDEField
            End Get
            Set
                Me.aNRS_RIOG_CDEField = value
            End Set
        End Property

        ''' <summary>
        ''' Meaningful only when ANRS_DTE_FRMSpecified is True. Otherwise it holds the default Date.
        ''' </summary>
        Public Property ANRS_DTE_FRM() As Date
            Get
                Return Me.aNRS_DTE_FRMField
            End Get
            Set
                Me.aNRS_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of ANRS_DTE_FRM.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ANRS_DTE_FRMSpecified() As Boolean
            Get
                Return Me.aNRS_DTE_FRMFieldSpecified
            End Get
            Set
                Me.aNRS_DTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Meaningful only when ANRS_DTE_TOSpecified is True.
        ''' </summary>
        Public Property ANRS_DTE_TO() As Date
            Get
                Return Me.aNRS_DTE_TOField
            End Get
            Set
                Me.aNRS_DTE_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of ANRS_DTE_TO.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ANRS_DTE_TOSpecified() As Boolean
            Get
                Return Me.aNRS_DTE_TOFieldSpecified
            End Get
            Set
                Me.aNRS_DTE_TOFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Always present in written XML, as true or false.
        ''' </summary>
        Public Property ANRS_SRSK_FLG() As Boolean
            Get
                Return Me.aNRS_SRSK_FLGField
            End Get
            Set
                Me.aNRS_SRSK_FLGField = value
            End Set
        End Property

        Public Property ANRS_ORSK_FLG() As Boolean
            Get
                Return Me.aNRS_ORSK_FLGField
            End Get
            Set
                Me.aNRS_ORSK_FLGField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for an animal risk export. It holds a flat list of Animal criteria plus the caller
    ''' attributes, with no ResultIndex attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalRiskExportRequestSchema")>
    Public Class AnimalRiskExportRequest

        ''' <summary>
        ''' Each item becomes one Animal element. Nothing sends none.
        ''' </summary>
        Private animalField() As AnimalRiskExportRequestAnimal

        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        ''' <summary>
        ''' Flattened array of Animal elements directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalRiskExportRequestAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Per-animal criteria for the risk request: ANML_REF_NBR as an element, plus START_DTE and
    ''' END_DTE, each optional through its own Specified flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalRiskExportReques" &
        "tSchema")>
    Public Class AnimalRiskExportRequestAnimal

        Private aNML_REF_NBRField As String

        Private sTART_DTEField As Date

        ''' <summary>
        ''' Gates sTART_DTEField. For example, START_DTE set with this left False sends only
        ''' ANML_REF_NBR and any END_DTE.
        ''' </summary>
        Private sTART_DTEFieldSpecified As Boolean

        Private eND_DTEField As Date

        ''' <summary>
        ''' Gates eND_DTEField, independently of the start flag.
        ''' </summary>
        Private eND_DTEFieldSpecified As Boolean

        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set
                Me.aNML_REF_NBRField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when START_DTESpecified is True.
        ''' </summary>
        Public Property START_DTE() As Date
            Get
                Return Me.sTART_DTEField
            End Get
            Set
                Me.sTART_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of START_DTE.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property START_DTESpecified() As Boolean
            Get
                Return Me.sTART_DTEFieldSpecified
            End Get
            Set
                Me.sTART_DTEFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when END_DTESpecified is True.
        ''' </summary>
        Public Property END_DTE() As Date
            Get
                Return Me.eND_DTEField
            End Get
            Set
                Me.eND_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' Companion of END_DTE.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property END_DTESpecified() As Boolean
            Get
                Return Me.eND_DTEFieldSpecified
            End Get
            Set
                Me.eND_DTEFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for an animal export. It holds a flat list of Animal criteria plus the caller
    ''' attributes, with no ResultIndex attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportRequestSchema")>
    Public Class AnimalExportRequest

        ''' <summary>
        ''' Each item becomes one Animal element. Nothing sends none.
        ''' </summary>
        Private animalField() As AnimalExportRequestAnimal

        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        ''' <summary>
        ''' Flattened array of Animal elements directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalExportRequestAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Animal criteria holding two strings, ANTP_CDE and CDE. Either one is omitted when Nothing,
    ''' and if both are, an empty Animal element remains.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportRequestSc" &
        "hema")>
    Public Class AnimalExportRequestAnimal

        Private aNTP_CDEField As String

        Private cDEField As String

        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property

        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property
    End Class

End Namespace
