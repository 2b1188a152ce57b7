' Maps a liable party overview export XML document onto objects through XmlSerializer.
' LiablePartyOverviewExport is the root, with four string attributes and an array built from
' repeated LiableParty elements, each becoming one LiablePartyOverviewExportLiableParty. Every
' record member is a string except UPD_DTE, so a null reference marks an absent element. UPD_DTE
' alone uses a companion Specified flag to record whether it was present. Values flow straight
' between XML and properties with no conversion or validation beyond what the serializer does.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
''' <summary>
''' The namespace here is LiablePartyOverviewExportSchema, so this root binds only documents in that
''' namespace. Its header attributes share names with the other export roots, but the types are not
''' interchangeable. DebuggerStepThrough makes the debugger skip these accessors.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/LiablePartyOverviewExportSchema")>  _
Public Class LiablePartyOverviewExport
    
    ''' <summary>
    ''' Backing array for the LiableParty elements; while it is null, no LiableParty element is
    ''' written.
    ''' </summary>
    Private liablePartyField() As LiablePartyOverviewExportLiableParty
    
    Private userField As String
    
    Private securityTokenField As String
    
    Private returnCodeField As String
    
    Private returnMessageField As String
    
    ''' <summary>
    ''' Each array item becomes a sibling &lt;LiableParty&gt; element directly under the root, with
    ''' no wrapping list element. On input, the elements fill the array in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("LiableParty")>  _
    Public Property LiableParty() As LiablePartyOverviewExportLiableParty()
        Get
            Return Me.liablePartyField
        End Get
        Set
            Me.liablePartyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the root element; a null value omits the attribute.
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
    ''' Kept as an opaque string attribute with no processing in this class.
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
    ''' ReturnCode stays a string, so code values are compared or parsed only by the callers, never
    ''' here.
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
    ''' ReturnMessage, like the other header attributes, is left out of the output when null.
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
''' One instance per LiableParty element. With no XML attributes on its properties, each maps to a
''' child element named exactly like the property. Because XML is case-sensitive, &lt;CDE&gt; binds
''' to CDE but &lt;cde&gt; is not bound.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/LiablePartyOverviewExportSchema")>  _
Public Class LiablePartyOverviewExportLiableParty
    
    ''' <summary>
    ''' Strings in this class need no Specified flag: a null value means the element is absent on
    ''' input and omitted on output.
    ''' </summary>
    Private cDEField As String
    
    Private nAMField As String
    
    Private nAM_LSTField As String
    
    Private nAM_FRTField As String
    
    Private rEF_NBRField As String
    
    Private eXT_REF_NBRField As String
    
    ''' <summary>
    ''' A Date cannot be null, so presence is tracked separately by the flag below.
    ''' </summary>
    Private uPD_DTEField As Date
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with UPD_DTE by its name.
    ''' </summary>
    Private uPD_DTEFieldSpecified As Boolean
    
    Private aL1Field As String
    
    Private aL2Field As String
    
    Private sTRField As String
    
    Private nBRField As String
    
    Private bOXField As String
    
    Private zIPField As String
    
    Private cTYField As String
    
    Private mCPField As String
    
    Private cTRY_CDEField As String
    
    Private lNGE_CDEField As String
    
    Private vEOR_CDEField As String
    
    Private oRD_NBRField As String
    
    Private eMAField As String
    
    Private tPHField As String
    
    Private gSMField As String
    
    Private fAXField As String
    
    Private rLM_RGS_NBRField As String
    
    Private vAT_NBRField As String
    
    Private bNK_NBRField As String
    
    ''' <summary>
    ''' An empty string is written as an empty &lt;CDE/&gt; element, which differs from null, where
    ''' the element is left out.
    ''' </summary>
    Public Property CDE() As String
        Get
            Return Me.cDEField
        End Get
        Set
            Me.cDEField = value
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
    
    Public Property NAM_LST() As String
        Get
            Return Me.nAM_LSTField
        End Get
        Set
            Me.nAM_LSTField = value
        End Set
    End Property
    
    Public Property NAM_FRT() As String
        Get
            Return Me.nAM_FRTField
        End Get
        Set
            Me.nAM_FRTField = value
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
    
    ''' <summary>
    ''' UPD_DTE is written only when UPD_DTESpecified is True. It has no DataType setting, so it
    ''' goes out as xs:dateTime with the time of day included.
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
    ''' XmlIgnore hides the flag from the XML. The serializer sets it True on input when
    ''' &lt;UPD_DTE&gt; is present, so False means the date property holds only the default value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UPD_DTESpecified() As Boolean
        Get
            Return Me.uPD_DTEFieldSpecified
        End Get
        Set
            Me.uPD_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' AL1 and AL2 are separate elements; nothing here joins or orders them.
    ''' </summary>
    Public Property AL1() As String
        Get
            Return Me.aL1Field
        End Get
        Set
            Me.aL1Field = value
        End Set
    End Property
    
    Public Property AL2() As String
        Get
            Return Me.aL2Field
        End Get
        Set
            Me.aL2Field = value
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
    
    Public Property NBR() As String
        Get
            Return Me.nBRField
        End Get
        Set
            Me.nBRField = value
        End Set
    End Property
    
    Public Property BOX() As String
        Get
            Return Me.bOXField
        End Get
        Set
            Me.bOXField = value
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
    
    Public Property CTY() As String
        Get
            Return Me.cTYField
        End Get
        Set
            Me.cTYField = value
        End Set
    End Property
    
    Public Property MCP() As String
        Get
            Return Me.mCPField
        End Get
        Set
            Me.mCPField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CTRY_CDE and LNGE_CDE are stored exactly as received, with no lookup or validation against
    ''' any code list.
    ''' </summary>
    Public Property CTRY_CDE() As String
        Get
            Return Me.cTRY_CDEField
        End Get
        Set
            Me.cTRY_CDEField = value
        End Set
    End Property
    
    Public Property LNGE_CDE() As String
        Get
            Return Me.lNGE_CDEField
        End Get
        Set
            Me.lNGE_CDEField = value
        End Set
    End Property
    
    Public Property VEOR_CDE() As String
        Get
            Return Me.vEOR_CDEField
        End Get
        Set
            Me.vEOR_CDEField = value
        End Set
    End Property
    
    Public Property ORD_NBR() As String
        Get
            Return Me.oRD_NBRField
        End Get
        Set
            Me.oRD_NBRField = value
        End Set
    End Property
    
    Public Property EMA() As String
        Get
            Return Me.eMAField
        End Get
        Set
            Me.eMAField = value
        End Set
    End Property
    
    Public Property TPH() As String
        Get
            Return Me.tPHField
        End Get
        Set
            Me.tPHField = value
        End Set
    End Property
    
    Public Property GSM() As String
        Get
            Return Me.gSMField
        End Get
        Set
            Me.gSMField = value
        End Set
    End Property
    
    Public Property FAX() As String
        Get
            Return Me.fAXField
        End Get
        Set
            Me.fAXField = value
        End Set
    End Property
    
    ''' <summary>
    ''' RLM_RGS_NBR, VAT_NBR and BNK_NBR are strings, so leading zeros, spaces and separators
    ''' survive a round trip unchanged.
    ''' </summary>
    Public Property RLM_RGS_NBR() As String
        Get
            Return Me.rLM_RGS_NBRField
        End Get
        Set
            Me.rLM_RGS_NBRField = value
        End Set
    End Property
    
    Public Property VAT_NBR() As String
        Get
            Return Me.vAT_NBRField
        End Get
        Set
            Me.vAT_NBRField = value
        End Set
    End Property
    
    Public Property BNK_NBR() As String
        Get
            Return Me.bNK_NBRField
        End Get
        Set
            Me.bNK_NBRField = value
        End Set
    End Property
End Class
End Namespace
