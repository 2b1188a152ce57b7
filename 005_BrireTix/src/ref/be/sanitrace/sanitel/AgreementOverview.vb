' Maps an agreement overview export XML document onto plain objects through XmlSerializer.
' AgreementOverviewExport is the root: it carries four string attributes and an array filled from
' the repeated Agreement child elements, one AgreementOverviewExportAgreement per element. Neither
' class holds logic beyond storing values, so the serializer alone moves data in both directions,
' reading elements into properties and writing the same shape back out. Value-typed members that
' may be absent are paired with Boolean XxxSpecified flags that the serializer reads and sets.
' Those flags are the only way to tell a missing optional element from a zero or default value.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
''' <summary>
''' DebuggerStepThrough makes the debugger step over these accessors. The XmlType namespace
''' qualifies the root's child elements in the AgreementOverviewExportSchema namespace, so on input,
''' elements in any other namespace are not bound to these properties. AnonymousType maps an inline
''' schema type rather than a named one.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AgreementOverviewExportSchema")>  _
Public Class AgreementOverviewExport
    
    ''' <summary>
    ''' Backing store for the repeated Agreement elements; while it is null, no Agreement element is
    ''' written.
    ''' </summary>
    Private agreementField() As AgreementOverviewExportAgreement
    
    Private userField As String
    
    Private securityTokenField As String
    
    Private returnCodeField As String
    
    Private returnMessageField As String
    
    ''' <summary>
    ''' XmlElement on an array property makes each item a sibling &lt;Agreement&gt; element directly
    ''' under the root, with no wrapping list element. On input, every matching element becomes one
    ''' array entry in document order, and changing the name string here changes the element name
    ''' the XML must use.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Agreement")>  _
    Public Property Agreement() As AgreementOverviewExportAgreement()
        Get
            Return Me.agreementField
        End Get
        Set
            Me.agreementField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute writes User as an attribute of the root element rather than as a child element;
    ''' a null value leaves the attribute out entirely.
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
    ''' Stored and round-tripped as an opaque string attribute; this class neither checks nor
    ''' transforms it.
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
    
    ''' <summary>
    ''' ReturnCode is a string attribute, so any code text round-trips unchanged and no numeric
    ''' parsing happens here.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnCode() As String
        Get
            Return Me.returnCodeField
        End Get
        Set
            Me.returnCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A null ReturnMessage is omitted from the output, like the other attributes.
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
End Class

''' <summary>
''' One instance per Agreement element. Its properties carry no XML attributes, so each maps to a
''' child element whose name is exactly the property name, for example AGRE_ID reads and writes
''' &lt;AGRE_ID&gt;.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AgreementOverviewExportSchema")>  _
Public Class AgreementOverviewExportAgreement
    
    ''' <summary>
    ''' A Long cannot be null, so an absent element and a value of 0 look the same here without the
    ''' flag below.
    ''' </summary>
    Private aGRE_IDField As Long
    
    ''' <summary>
    ''' Found by XmlSerializer purely through the AGRE_IDSpecified naming convention, so renaming
    ''' either property breaks the pairing.
    ''' </summary>
    Private aGRE_IDFieldSpecified As Boolean
    
    Private aGRE_CDEField As String
    
    Private aGTP_CDEField As String
    
    Private aGSA_CDEField As String
    
    Private bEG_DTEField As Date
    
    Private bEG_DTEFieldSpecified As Boolean
    
    Private eND_DTEField As Date
    
    Private eND_DTEFieldSpecified As Boolean
    
    Private rEF_NBR_BEGField As String
    
    Private rEF_NBR_ENDField As String
    
    Private eXT_REF_NBR_BEGField As String
    
    Private eXT_REF_NBR_ENDField As String
    
    Private aPTP_CDE1Field As String
    
    Private pATY_CDE1Field As String
    
    Private pATY_NAM1Field As String
    
    Private aPTP_CDE2Field As String
    
    Private pATY_CDE2Field As String
    
    Private pATY_NAM2Field As String
    
    Private uPD_DTEField As Date
    
    Private fCLT_CDEField As String
    
    Private fCLT_NAMField As String
    
    Private fCLT_STRField As String
    
    Private fCLT_NBRField As String
    
    Private fCLT_ZIPField As String
    
    Private fCLT_CTYField As String
    
    ''' <summary>
    ''' The element is written only when AGRE_IDSpecified is True. Assigning a value without setting
    ''' the flag silently drops it: AGRE_ID = 42 with the flag still False produces no AGRE_ID
    ''' element.
    ''' </summary>
    Public Property AGRE_ID() As Long
        Get
            Return Me.aGRE_IDField
        End Get
        Set
            Me.aGRE_IDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML while the serializer still uses it by name.
    ''' On input it is set True when the element is present, so a False value after reading means
    ''' AGRE_ID was absent and holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AGRE_IDSpecified() As Boolean
        Get
            Return Me.aGRE_IDFieldSpecified
        End Get
        Set
            Me.aGRE_IDFieldSpecified = value
        End Set
    End Property
    
    Public Property AGRE_CDE() As String
        Get
            Return Me.aGRE_CDEField
        End Get
        Set
            Me.aGRE_CDEField = value
        End Set
    End Property
    
    Public Property AGTP_CDE() As String
        Get
            Return Me.aGTP_CDEField
        End Get
        Set
            Me.aGTP_CDEField = value
        End Set
    End Property
    
    Public Property AGSA_CDE() As String
        Get
            Return Me.aGSA_CDEField
        End Get
        Set
            Me.aGSA_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' BEG_DTE and END_DTE follow the same Specified pattern. They have no DataType setting, so
    ''' they are written as xs:dateTime values that include the time of day.
    ''' </summary>
    Public Property BEG_DTE() As Date
        Get
            Return Me.bEG_DTEField
        End Get
        Set
            Me.bEG_DTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False after deserialization means no BEG_DTE element was present and the property holds the
    ''' default Date value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BEG_DTESpecified() As Boolean
        Get
            Return Me.bEG_DTEFieldSpecified
        End Get
        Set
            Me.bEG_DTEFieldSpecified = value
        End Set
    End Property
    
    Public Property END_DTE() As Date
        Get
            Return Me.eND_DTEField
        End Get
        Set
            Me.eND_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property END_DTESpecified() As Boolean
        Get
            Return Me.eND_DTEFieldSpecified
        End Get
        Set
            Me.eND_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Strings need no Specified flag, because a null reference already stands for an absent
    ''' element. Null omits the element, while an empty string writes an empty one.
    ''' </summary>
    Public Property REF_NBR_BEG() As String
        Get
            Return Me.rEF_NBR_BEGField
        End Get
        Set
            Me.rEF_NBR_BEGField = value
        End Set
    End Property
    
    Public Property REF_NBR_END() As String
        Get
            Return Me.rEF_NBR_ENDField
        End Get
        Set
            Me.rEF_NBR_ENDField = value
        End Set
    End Property
    
    Public Property EXT_REF_NBR_BEG() As String
        Get
            Return Me.eXT_REF_NBR_BEGField
        End Get
        Set
            Me.eXT_REF_NBR_BEGField = value
        End Set
    End Property
    
    Public Property EXT_REF_NBR_END() As String
        Get
            Return Me.eXT_REF_NBR_ENDField
        End Get
        Set
            Me.eXT_REF_NBR_ENDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The APTP_CDE1, PATY_CDE1 and PATY_NAM1 properties and their counterparts ending in 2 are
    ''' independent; nothing here links the two groups or checks them against each other.
    ''' </summary>
    Public Property APTP_CDE1() As String
        Get
            Return Me.aPTP_CDE1Field
        End Get
        Set
            Me.aPTP_CDE1Field = value
        End Set
    End Property
    
    Public Property PATY_CDE1() As String
        Get
            Return Me.pATY_CDE1Field
        End Get
        Set
            Me.pATY_CDE1Field = value
        End Set
    End Property
    
    Public Property PATY_NAM1() As String
        Get
            Return Me.pATY_NAM1Field
        End Get
        Set
            Me.pATY_NAM1Field = value
        End Set
    End Property
    
    Public Property APTP_CDE2() As String
        Get
            Return Me.aPTP_CDE2Field
        End Get
        Set
            Me.aPTP_CDE2Field = value
        End Set
    End Property
    
    Public Property PATY_CDE2() As String
        Get
            Return Me.pATY_CDE2Field
        End Get
        Set
            Me.pATY_CDE2Field = value
        End Set
    End Property
    
    Public Property PATY_NAM2() As String
        Get
            Return Me.pATY_NAM2Field
        End Get
        Set
            Me.pATY_NAM2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other dates in this class, UPD_DTE has no Specified companion, so it is always
    ''' written. If it is never assigned, it goes out as the default Date value. On input, an absent
    ''' element leaves it at that default, with no flag to reveal the absence.
    ''' </summary>
    Public Property UPD_DTE() As Date
        Get
            Return Me.uPD_DTEField
        End Get
        Set
            Me.uPD_DTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The FCLT_ strings pass through unchanged; no length, format or consistency checks happen in
    ''' this class.
    ''' </summary>
    Public Property FCLT_CDE() As String
        Get
            Return Me.fCLT_CDEField
        End Get
        Set
            Me.fCLT_CDEField = value
        End Set
    End Property
    
    Public Property FCLT_NAM() As String
        Get
            Return Me.fCLT_NAMField
        End Get
        Set
            Me.fCLT_NAMField = value
        End Set
    End Property
    
    Public Property FCLT_STR() As String
        Get
            Return Me.fCLT_STRField
        End Get
        Set
            Me.fCLT_STRField = value
        End Set
    End Property
    
    Public Property FCLT_NBR() As String
        Get
            Return Me.fCLT_NBRField
        End Get
        Set
            Me.fCLT_NBRField = value
        End Set
    End Property
    
    Public Property FCLT_ZIP() As String
        Get
            Return Me.fCLT_ZIPField
        End Get
        Set
            Me.fCLT_ZIPField = value
        End Set
    End Property
    
    Public Property FCLT_CTY() As String
        Get
            Return Me.fCLT_CTYField
        End Get
        Set
            Me.fCLT_CTYField = value
        End Set
    End Property
End Class
End Namespace
