' Plain data classes that the .NET XmlSerializer maps to and from three XML export messages: a
' retagging notification overview, a water and manure allocation export, and a slaughter file
' export. Each message has a root class that carries User, SecurityToken, ReturnCode and
' ReturnMessage as XML attributes, and its records as a flat run of repeated child elements. The
' record classes nest further arrays in the same flattened way. No member validates or computes
' anything: every getter returns its backing field and every setter stores the given value. What
' appears in the XML is decided only by the serialization attributes and by the Specified flags
' that accompany some value-typed members, so code that builds a message must set each such flag
' together with its value.
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' Root of the retagging overview message. AnonymousType:=True means the schema type has no
    ''' name of its own, so the class is reached only through the element that holds it. The
    ''' Namespace string, joined from two literals with &amp;, must match the XML namespace exactly
    ''' or the serializer will not recognise the elements. XmlSerializer also needs a public
    ''' parameterless constructor; the class relies on the implicit one, so adding a constructor
    ''' with parameters and no parameterless one would stop serialization. DebuggerStepThrough makes
    ''' the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificati"& _
        "onOverviewExportSchema")>  _
    Public Class RetaggingNotificationOverviewExport
        
        ''' <summary>
        ''' Backing array for the repeated notification records. It stays Nothing until assigned.
        ''' The setter stores the caller's array reference as is, so later changes the caller makes
        ''' to that array's items show through here.
        ''' </summary>
        Private retaggingNotificationField() As RetaggingNotificationOverviewExportRetaggingNotification
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' XmlElement with a name on an array property flattens it: each item is written as its own
        ''' RetaggingNotification element directly under the root, with no wrapping element. Nothing
        ''' and a zero-length array both produce no such element, so the XML looks the same for the
        ''' two cases.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RetaggingNotification")>  _
        Public Property RetaggingNotification() As RetaggingNotificationOverviewExportRetaggingNotification()
            Get
                Return Me.retaggingNotificationField
            End Get
            Set
                Me.retaggingNotificationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' User, SecurityToken, ReturnCode and ReturnMessage are written as attributes of the root
        ''' element, not as child elements. A property left as Nothing is left out of the output,
        ''' and on reading, a missing attribute leaves the property at Nothing.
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
        ''' The token is kept as an ordinary String attribute with no processing, so whatever text
        ''' is assigned is exactly what the serializer writes.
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
        ''' ReturnCode is a String, not a number, so its text is kept verbatim. Any numeric
        ''' comparison or mapping of codes has to happen in the calling code.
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
        ''' ReturnMessage travels as an attribute, so its text sits inside the root start tag; the
        ''' serializer escapes quotes and angle brackets itself when writing.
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
    ''' One retagging notification record, written as a RetaggingNotification element in the root's
    ''' namespace. Properties without an XmlElement name become child elements named exactly after
    ''' the property, so renaming a property changes which XML element it reads and writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificati"& _
        "onOverviewExportSchema")>  _
    Public Class RetaggingNotificationOverviewExportRetaggingNotification
        
        ''' <summary>
        ''' NOTF_ID is a Long with no Specified companion, so it is always written. A record whose
        ''' id was never assigned goes out as 0, and reading XML without the element also leaves 0.
        ''' </summary>
        Private nOTF_IDField As Long
        
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        Private nOST_CDEField As String
        
        ''' <summary>
        ''' OCR_DTE is the only optional value-typed member of this class. It is paired with
        ''' oCR_DTEFieldSpecified, which decides whether the date appears in the XML at all.
        ''' </summary>
        Private oCR_DTEField As Date
        
        Private oCR_DTEFieldSpecified As Boolean
        
        Private rEF_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private pATY_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private aNML_CDEField As String
        
        Private oRIM_CDEField As String
        
        Private oITP_CDEField As String
        
        Private oILB_CDEField As String
        
        Private mRK_VRS_NBRField As String
        
        ''' <summary>
        ''' TWO_MRK_FLG is a Boolean with no Specified companion, so it is always written, as false
        ''' when never set. The XML therefore cannot express that the flag is absent.
        ''' </summary>
        Private tWO_MRK_FLGField As Boolean
        
        ''' <summary>
        ''' The _DLV and _FAC fields repeat the unsuffixed address set (PATY_CDE, NAM, STR, NBR,
        ''' ZIP, CTY, MCP, CTRY) as two further independent groups. Nothing in this class copies or
        ''' relates values between the three groups.
        ''' </summary>
        Private pATY_CDE_DLVField As String
        
        Private pATY_CDE_FACField As String
        
        Private nAMField As String
        
        Private sTRField As String
        
        Private nBRField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private nAM_DLVField As String
        
        Private sTR_DLVField As String
        
        Private nBR_DLVField As String
        
        Private zIP_DLVField As String
        
        Private cTYDLVField As String
        
        Private mCP_DLVField As String
        
        Private nAM_FACField As String
        
        Private sTR_FACField As String
        
        Private nBR_FACField As String
        
        Private zIP_FACField As String
        
        Private cTY_FACField As String
        
        Private mCP_FACField As String
        
        Private cTRYField As String
        
        Private cTRY_DLVField As String
        
        Private cTRY_FACField As String
        
        Private aNML_MACT_CDEField As String
        
        Private aNML_MRK_NBRField As String
        
        Private aNML_MRK_CDGField As String
        
        Private cNTField As String
        
        ''' <summary>
        ''' NOTF_OCR_DTE and the NOTF_USR_*_DTE values are Strings even though OCR_DTE is a Date.
        ''' The serializer passes their text through without parsing, so any format the sender uses
        ''' arrives unchanged and no date parse error can arise from these five members.
        ''' </summary>
        Private nOTF_OCR_DTEField As String
        
        Private nOTF_USR_CREField As String
        
        Private nOTF_USR_CRE_DTEField As String
        
        Private nOTF_USR_UPDField As String
        
        Private nOTF_USR_UPD_DTEField As String
        
        ''' <summary>
        ''' Like every property in this document, NOTF_ID only reads and writes its backing field;
        ''' there is no change notification, range check or conversion.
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
        ''' When written, the Date becomes an xs:dateTime value. It is written only when
        ''' OCR_DTESpecified is True, and assigning a date here does not set that flag.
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
        ''' XmlSerializer recognises a public Boolean named after a member plus "Specified". On
        ''' output it writes OCR_DTE only when this flag is True; on input it sets the flag True
        ''' when the element was present. XmlIgnore keeps the flag from becoming an element of its
        ''' own. For example, if OCR_DTE is assigned but this stays False, the element is dropped.
        ''' Reading a record without OCR_DTE leaves the default Date with the flag False, which is
        ''' how a caller tells absent from set.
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
        
        Public Property ORIM_CDE() As String
            Get
                Return Me.oRIM_CDEField
            End Get
            Set
                Me.oRIM_CDEField = value
            End Set
        End Property
        
        Public Property OITP_CDE() As String
            Get
                Return Me.oITP_CDEField
            End Get
            Set
                Me.oITP_CDEField = value
            End Set
        End Property
        
        Public Property OILB_CDE() As String
            Get
                Return Me.oILB_CDEField
            End Get
            Set
                Me.oILB_CDEField = value
            End Set
        End Property
        
        Public Property MRK_VRS_NBR() As String
            Get
                Return Me.mRK_VRS_NBRField
            End Get
            Set
                Me.mRK_VRS_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because this Boolean is always serialized, a record filled only partly still states
        ''' false here, and readers see no difference between a false flag and one nobody set.
        ''' </summary>
        Public Property TWO_MRK_FLG() As Boolean
            Get
                Return Me.tWO_MRK_FLGField
            End Get
            Set
                Me.tWO_MRK_FLGField = value
            End Set
        End Property
        
        Public Property PATY_CDE_DLV() As String
            Get
                Return Me.pATY_CDE_DLVField
            End Get
            Set
                Me.pATY_CDE_DLVField = value
            End Set
        End Property
        
        Public Property PATY_CDE_FAC() As String
            Get
                Return Me.pATY_CDE_FACField
            End Get
            Set
                Me.pATY_CDE_FACField = value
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
        
        Public Property NAM_DLV() As String
            Get
                Return Me.nAM_DLVField
            End Get
            Set
                Me.nAM_DLVField = value
            End Set
        End Property
        
        Public Property STR_DLV() As String
            Get
                Return Me.sTR_DLVField
            End Get
            Set
                Me.sTR_DLVField = value
            End Set
        End Property
        
        Public Property NBR_DLV() As String
            Get
                Return Me.nBR_DLVField
            End Get
            Set
                Me.nBR_DLVField = value
            End Set
        End Property
        
        Public Property ZIP_DLV() As String
            Get
                Return Me.zIP_DLVField
            End Get
            Set
                Me.zIP_DLVField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The delivery city maps to an element named CTY-DLV, with a hyphen, while its neighbours
        ''' such as STR_DLV and CTY_FAC use underscores. A hyphen cannot appear in a VB identifier,
        ''' so the property is CTYDLV and the attribute supplies the XML name. Changing either the
        ''' property or the attribute text without the other stops the value from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CTY-DLV")>  _
        Public Property CTYDLV() As String
            Get
                Return Me.cTYDLVField
            End Get
            Set
                Me.cTYDLVField = value
            End Set
        End Property
        
        Public Property MCP_DLV() As String
            Get
                Return Me.mCP_DLVField
            End Get
            Set
                Me.mCP_DLVField = value
            End Set
        End Property
        
        Public Property NAM_FAC() As String
            Get
                Return Me.nAM_FACField
            End Get
            Set
                Me.nAM_FACField = value
            End Set
        End Property
        
        Public Property STR_FAC() As String
            Get
                Return Me.sTR_FACField
            End Get
            Set
                Me.sTR_FACField = value
            End Set
        End Property
        
        Public Property NBR_FAC() As String
            Get
                Return Me.nBR_FACField
            End Get
            Set
                Me.nBR_FACField = value
            End Set
        End Property
        
        Public Property ZIP_FAC() As String
            Get
                Return Me.zIP_FACField
            End Get
            Set
                Me.zIP_FACField = value
            End Set
        End Property
        
        Public Property CTY_FAC() As String
            Get
                Return Me.cTY_FACField
            End Get
            Set
                Me.cTY_FACField = value
            End Set
        End Property
        
        Public Property MCP_FAC() As String
            Get
                Return Me.mCP_FACField
            End Get
            Set
                Me.mCP_FACField = value
            End Set
        End Property
        
        Public Property CTRY() As String
            Get
                Return Me.cTRYField
            End Get
            Set
                Me.cTRYField = value
            End Set
        End Property
        
        Public Property CTRY_DLV() As String
            Get
                Return Me.cTRY_DLVField
            End Get
            Set
                Me.cTRY_DLVField = value
            End Set
        End Property
        
        Public Property CTRY_FAC() As String
            Get
                Return Me.cTRY_FACField
            End Get
            Set
                Me.cTRY_FACField = value
            End Set
        End Property
        
        Public Property ANML_MACT_CDE() As String
            Get
                Return Me.aNML_MACT_CDEField
            End Get
            Set
                Me.aNML_MACT_CDEField = value
            End Set
        End Property
        
        Public Property ANML_MRK_NBR() As String
            Get
                Return Me.aNML_MRK_NBRField
            End Get
            Set
                Me.aNML_MRK_NBRField = value
            End Set
        End Property
        
        Public Property ANML_MRK_CDG() As String
            Get
                Return Me.aNML_MRK_CDGField
            End Get
            Set
                Me.aNML_MRK_CDGField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CNT is held as a String, so its text survives unchanged, including any leading zeros or
        ''' spaces, and nothing here converts or checks it.
        ''' </summary>
        Public Property CNT() As String
            Get
                Return Me.cNTField
            End Get
            Set
                Me.cNTField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This String stays separate from the typed OCR_DTE above. The two are never compared or
        ''' synchronised, so they can disagree.
        ''' </summary>
        Public Property NOTF_OCR_DTE() As String
            Get
                Return Me.nOTF_OCR_DTEField
            End Get
            Set
                Me.nOTF_OCR_DTEField = value
            End Set
        End Property
        
        Public Property NOTF_USR_CRE() As String
            Get
                Return Me.nOTF_USR_CREField
            End Get
            Set
                Me.nOTF_USR_CREField = value
            End Set
        End Property
        
        Public Property NOTF_USR_CRE_DTE() As String
            Get
                Return Me.nOTF_USR_CRE_DTEField
            End Get
            Set
                Me.nOTF_USR_CRE_DTEField = value
            End Set
        End Property
        
        Public Property NOTF_USR_UPD() As String
            Get
                Return Me.nOTF_USR_UPDField
            End Get
            Set
                Me.nOTF_USR_UPDField = value
            End Set
        End Property
        
        Public Property NOTF_USR_UPD_DTE() As String
            Get
                Return Me.nOTF_USR_UPD_DTEField
            End Get
            Set
                Me.nOTF_USR_UPD_DTEField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the water and manure allocation message. It has the same four root attributes as the
    ''' retagging root but its own namespace string, again joined from two literals. The split falls
    ''' in the middle of a word, so editing one literal without the other changes the namespace and
    ''' the serializer stops matching incoming elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/WaterManureAllocationE"& _
        "xportSchema")>  _
    Public Class WaterManureAllocationExport
        
        ''' <summary>
        ''' Backing array for the allocation records. It is Nothing until set and holds the caller's
        ''' array reference directly.
        ''' </summary>
        Private waterManureAllocationField() As WaterManureAllocationExportWaterManureAllocation
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' Each item is written as a WaterManureAllocation element straight under the root, with no
        ''' wrapper. Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("WaterManureAllocation")>  _
        Public Property WaterManureAllocation() As WaterManureAllocationExportWaterManureAllocation()
            Get
                Return Me.waterManureAllocationField
            End Get
            Set
                Me.waterManureAllocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four root attributes behave as on the retagging root: String values written as
        ''' attributes, and left out when Nothing.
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
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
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
    ''' One allocation record. It carries an unprefixed name and address block, a second block with
    ''' the RSP_ prefix mirroring those address fields, twelve numbered quantities M01 to M12 each
    ''' with a Specified flag, VLM_ASG_NER with its flag, and a nested array of animal-level
    ''' entries. Elements take their property names and the record shares its parent's namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/WaterManureAllocationE"& _
        "xportSchema")>  _
    Public Class WaterManureAllocationExportWaterManureAllocation
        
        ''' <summary>
        ''' YER is a String, so its text is kept as sent and is never checked as a number.
        ''' </summary>
        Private yERField As String
        
        ''' <summary>
        ''' FRM_DTE and TO_DTE are Dates without Specified flags, so both are always written. A
        ''' record that never sets them goes out with the minimum Date value in each. Nothing checks
        ''' that FRM_DTE comes before TO_DTE.
        ''' </summary>
        Private fRM_DTEField As Date
        
        Private tO_DTEField As Date
        
        Private sNUN_CDEField As String
        
        Private nAMField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private aNSB_CDE_BAGField As String
        
        Private sUKD_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private fCLT_NAMField As String
        
        Private aL1Field As String
        
        Private aL2Field As String
        
        Private sTRField As String
        
        Private nBRField As String
        
        Private bOXField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private cTRY_CDEField As String
        
        Private rSP_CDEField As String
        
        Private rSP_NAMField As String
        
        Private rSP_REF_NBRField As String
        
        Private rSP_EXT_REF_NBRField As String
        
        Private rSP_AL1Field As String
        
        Private rSP_AL2Field As String
        
        Private rSP_STRField As String
        
        Private rSP_NBRField As String
        
        Private rSP_BOXField As String
        
        Private rSP_ZIPField As String
        
        Private rSP_CTYField As String
        
        Private rSP_MCPField As String
        
        Private rSP_CTRY_CDEField As String
        
        ''' <summary>
        ''' Each Mnn_MLP_QTY Long has its own Specified flag, so each of the twelve is written or
        ''' left out separately. For example, if M01 is 40 with its flag True and M02 is 25 with its
        ''' flag left False, the output has an M01_MLP_QTY element holding 40 and no M02_MLP_QTY
        ''' element. A reader then sees M02 as 0 with its flag False, which is how "absent" differs
        ''' from a real zero.
        ''' </summary>
        Private m01_MLP_QTYField As Long
        
        Private m01_MLP_QTYFieldSpecified As Boolean
        
        Private m02_MLP_QTYField As Long
        
        Private m02_MLP_QTYFieldSpecified As Boolean
        
        Private m03_MLP_QTYField As Long
        
        Private m03_MLP_QTYFieldSpecified As Boolean
        
        Private m04_MLP_QTYField As Long
        
        Private m04_MLP_QTYFieldSpecified As Boolean
        
        Private m05_MLP_QTYField As Long
        
        Private m05_MLP_QTYFieldSpecified As Boolean
        
        Private m06_MLP_QTYField As Long
        
        Private m06_MLP_QTYFieldSpecified As Boolean
        
        Private m07_MLP_QTYField As Long
        
        Private m07_MLP_QTYFieldSpecified As Boolean
        
        Private m08_MLP_QTYField As Long
        
        Private m08_MLP_QTYFieldSpecified As Boolean
        
        Private m09_MLP_QTYField As Long
        
        Private m09_MLP_QTYFieldSpecified As Boolean
        
        Private m10_MLP_QTYField As Long
        
        Private m10_MLP_QTYFieldSpecified As Boolean
        
        Private m11_MLP_QTYField As Long
        
        Private m11_MLP_QTYFieldSpecified As Boolean
        
        Private m12_MLP_QTYField As Long
        
        Private m12_MLP_QTYFieldSpecified As Boolean
        
        ''' <summary>
        ''' VLM_ASG_NER follows the same rule as the twelve quantities: the Long is written only
        ''' when its flag is True.
        ''' </summary>
        Private vLM_ASG_NERField As Long
        
        Private vLM_ASG_NERFieldSpecified As Boolean
        
        ''' <summary>
        ''' Per-animal entries nested inside this record. Each item becomes a
        ''' WaterManureAnimalAllocation element within this record's element, not under the root.
        ''' </summary>
        Private waterManureAnimalAllocationField() As WaterManureAllocationExportWaterManureAllocationWaterManureAnimalAllocation
        
        Public Property YER() As String
            Get
                Return Me.yERField
            End Get
            Set
                Me.yERField = value
            End Set
        End Property
        
        Public Property FRM_DTE() As Date
            Get
                Return Me.fRM_DTEField
            End Get
            Set
                Me.fRM_DTEField = value
            End Set
        End Property
        
        Public Property TO_DTE() As Date
            Get
                Return Me.tO_DTEField
            End Get
            Set
                Me.tO_DTEField = value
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
        
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        Public Property ANSB_CDE_BAG() As String
            Get
                Return Me.aNSB_CDE_BAGField
            End Get
            Set
                Me.aNSB_CDE_BAGField = value
            End Set
        End Property
        
        Public Property SUKD_CDE() As String
            Get
                Return Me.sUKD_CDEField
            End Get
            Set
                Me.sUKD_CDEField = value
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
        
        Public Property FCLT_NAM() As String
            Get
                Return Me.fCLT_NAMField
            End Get
            Set
                Me.fCLT_NAMField = value
            End Set
        End Property
        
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
        
        Public Property CTRY_CDE() As String
            Get
                Return Me.cTRY_CDEField
            End Get
            Set
                Me.cTRY_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The RSP_ members mirror the unprefixed address members one for one (REF_NBR,
        ''' EXT_REF_NBR, AL1, AL2, STR, NBR, BOX, ZIP, CTY, MCP, CTRY_CDE), with RSP_CDE and RSP_NAM
        ''' in front. No code relates the two blocks, so filling one leaves the other Nothing and
        ''' unwritten.
        ''' </summary>
        Public Property RSP_CDE() As String
            Get
                Return Me.rSP_CDEField
            End Get
            Set
                Me.rSP_CDEField = value
            End Set
        End Property
        
        Public Property RSP_NAM() As String
            Get
                Return Me.rSP_NAMField
            End Get
            Set
                Me.rSP_NAMField = value
            End Set
        End Property
        
        Public Property RSP_REF_NBR() As String
            Get
                Return Me.rSP_REF_NBRField
            End Get
            Set
                Me.rSP_REF_NBRField = value
            End Set
        End Property
        
        Public Property RSP_EXT_REF_NBR() As String
            Get
                Return Me.rSP_EXT_REF_NBRField
            End Get
            Set
                Me.rSP_EXT_REF_NBRField = value
            End Set
        End Property
        
        Public Property RSP_AL1() As String
            Get
                Return Me.rSP_AL1Field
            End Get
            Set
                Me.rSP_AL1Field = value
            End Set
        End Property
        
        Public Property RSP_AL2() As String
            Get
                Return Me.rSP_AL2Field
            End Get
            Set
                Me.rSP_AL2Field = value
            End Set
        End Property
        
        Public Property RSP_STR() As String
            Get
                Return Me.rSP_STRField
            End Get
            Set
                Me.rSP_STRField = value
            End Set
        End Property
        
        Public Property RSP_NBR() As String
            Get
                Return Me.rSP_NBRField
            End Get
            Set
                Me.rSP_NBRField = value
            End Set
        End Property
        
        Public Property RSP_BOX() As String
            Get
                Return Me.rSP_BOXField
            End Get
            Set
                Me.rSP_BOXField = value
            End Set
        End Property
        
        Public Property RSP_ZIP() As String
            Get
                Return Me.rSP_ZIPField
            End Get
            Set
                Me.rSP_ZIPField = value
            End Set
        End Property
        
        Public Property RSP_CTY() As String
            Get
                Return Me.rSP_CTYField
            End Get
            Set
                Me.rSP_CTYField = value
            End Set
        End Property
        
        Public Property RSP_MCP() As String
            Get
                Return Me.rSP_MCPField
            End Get
            Set
                Me.rSP_MCPField = value
            End Set
        End Property
        
        Public Property RSP_CTRY_CDE() As String
            Get
                Return Me.rSP_CTRY_CDEField
            End Get
            Set
                Me.rSP_CTRY_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The quantity is an xs:long in the XML. A value that does not fit in a Long makes
        ''' deserialization fail instead of being cut down.
        ''' </summary>
        Public Property M01_MLP_QTY() As Long
            Get
                Return Me.m01_MLP_QTYField
            End Get
            Set
                Me.m01_MLP_QTYField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting M01_MLP_QTY does not set this flag. Code building output must set both, in
        ''' either order, before serializing, or the quantity is silently dropped; the same holds
        ''' for M02 to M12.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M01_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m01_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m01_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M02_MLP_QTY() As Long
            Get
                Return Me.m02_MLP_QTYField
            End Get
            Set
                Me.m02_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M02_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m02_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m02_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M03_MLP_QTY() As Long
            Get
                Return Me.m03_MLP_QTYField
            End Get
            Set
                Me.m03_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M03_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m03_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m03_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M04_MLP_QTY() As Long
            Get
                Return Me.m04_MLP_QTYField
            End Get
            Set
                Me.m04_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M04_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m04_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m04_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M05_MLP_QTY() As Long
            Get
                Return Me.m05_MLP_QTYField
            End Get
            Set
                Me.m05_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M05_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m05_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m05_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M06_MLP_QTY() As Long
            Get
                Return Me.m06_MLP_QTYField
            End Get
            Set
                Me.m06_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M06_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m06_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m06_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M07_MLP_QTY() As Long
            Get
                Return Me.m07_MLP_QTYField
            End Get
            Set
                Me.m07_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M07_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m07_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m07_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M08_MLP_QTY() As Long
            Get
                Return Me.m08_MLP_QTYField
            End Get
            Set
                Me.m08_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M08_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m08_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m08_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M09_MLP_QTY() As Long
            Get
                Return Me.m09_MLP_QTYField
            End Get
            Set
                Me.m09_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M09_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m09_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m09_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M10_MLP_QTY() As Long
            Get
                Return Me.m10_MLP_QTYField
            End Get
            Set
                Me.m10_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M10_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m10_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m10_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M11_MLP_QTY() As Long
            Get
                Return Me.m11_MLP_QTYField
            End Get
            Set
                Me.m11_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M11_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m11_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m11_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        Public Property M12_MLP_QTY() As Long
            Get
                Return Me.m12_MLP_QTYField
            End Get
            Set
                Me.m12_MLP_QTYField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property M12_MLP_QTYSpecified() As Boolean
            Get
                Return Me.m12_MLP_QTYFieldSpecified
            End Get
            Set
                Me.m12_MLP_QTYFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the quantities, this Long defaults to 0 and is only written when
        ''' VLM_ASG_NERSpecified is True.
        ''' </summary>
        Public Property VLM_ASG_NER() As Long
            Get
                Return Me.vLM_ASG_NERField
            End Get
            Set
                Me.vLM_ASG_NERField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer reads it on output and sets it
        ''' on input, exactly as for the Mnn flags above.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VLM_ASG_NERSpecified() As Boolean
            Get
                Return Me.vLM_ASG_NERFieldSpecified
            End Get
            Set
                Me.vLM_ASG_NERFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like the root arrays: no wrapper element, one WaterManureAnimalAllocation
        ''' element per item, and nothing written for Nothing or an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("WaterManureAnimalAllocation")>  _
        Public Property WaterManureAnimalAllocation() As WaterManureAllocationExportWaterManureAllocationWaterManureAnimalAllocation()
            Get
                Return Me.waterManureAnimalAllocationField
            End Get
            Set
                Me.waterManureAnimalAllocationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One per-animal entry inside a WaterManureAllocation record, in the same namespace as its
    ''' parent. ANML_CDE, VATP_CDE and AATP_CDE are Strings passed through without checks.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/WaterManureAllocationE"& _
        "xportSchema")>  _
    Public Class WaterManureAllocationExportWaterManureAllocationWaterManureAnimalAllocation
        
        Private aNML_CDEField As String
        
        ''' <summary>
        ''' FRM_DTE and TO_DTE here have no Specified flags, so both are always written, as the
        ''' minimum Date value when unset. Nothing checks them against each other or against the
        ''' enclosing record's own FRM_DTE and TO_DTE.
        ''' </summary>
        Private fRM_DTEField As Date
        
        Private tO_DTEField As Date
        
        Private vATP_CDEField As String
        
        Private aATP_CDEField As String
        
        Public Property ANML_CDE() As String
            Get
                Return Me.aNML_CDEField
            End Get
            Set
                Me.aNML_CDEField = value
            End Set
        End Property
        
        Public Property FRM_DTE() As Date
            Get
                Return Me.fRM_DTEField
            End Get
            Set
                Me.fRM_DTEField = value
            End Set
        End Property
        
        Public Property TO_DTE() As Date
            Get
                Return Me.tO_DTEField
            End Get
            Set
                Me.tO_DTEField = value
            End Set
        End Property
        
        Public Property VATP_CDE() As String
            Get
                Return Me.vATP_CDEField
            End Get
            Set
                Me.vATP_CDEField = value
            End Set
        End Property
        
        Public Property AATP_CDE() As String
            Get
                Return Me.aATP_CDEField
            End Get
            Set
                Me.aATP_CDEField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the slaughter file message. Its namespace is a single literal. It declares the four
    ''' root attributes in a different order from the other two roots, which only changes the order
    ''' they are written in; reading attributes does not depend on their order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileExport")>  _
    Public Class SlaughterFileExport
        
        ''' <summary>
        ''' Backing array for the slaughter file records. It is Nothing until assigned and holds the
        ''' caller's array reference directly.
        ''' </summary>
        Private slaughterFileField() As SlaughterFileExportSlaughterFile
        
        Private userField As String
        
        Private returnMessageField As String
        
        Private returnCodeField As String
        
        Private securityTokenField As String
        
        ''' <summary>
        ''' Each item becomes a SlaughterFile element under the root with no wrapper. Nothing or an
        ''' empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterFile")>  _
        Public Property SlaughterFile() As SlaughterFileExportSlaughterFile()
            Get
                Return Me.slaughterFileField
            End Get
            Set
                Me.slaughterFileField = value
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
    ''' One slaughter file record: a few scalar values followed by five independent arrays (Party,
    ''' SlaughterLot, Document, Validation, FoodChainNotification). Each array is flattened into
    ''' repeated child elements named by its XmlElement attribute, inside this record's element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileExport")>  _
    Public Class SlaughterFileExportSlaughterFile
        
        Private sLGT_CDEField As String
        
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' DEC_DTE is the only Nullable date in this document. Here Nothing itself means "no
        ''' value", instead of a separate Specified flag as used elsewhere.
        ''' </summary>
        Private dEC_DTEField As System.Nullable(Of Date)
        
        Private sLG_DTEField As Date
        
        Private aNTP_CDEField As String
        
        Private aNSB_CDEField As String
        
        Private oRIG_CDEField As String
        
        Private sLST_CDEField As String
        
        Private aNWF_CDE_BAGField As String
        
        Private partyField() As SlaughterFileExportSlaughterFileParty
        
        Private slaughterLotField() As SlaughterFileExportSlaughterFileSlaughterLot
        
        Private documentField() As SlaughterFileExportSlaughterFileDocument
        
        Private validationField() As SlaughterFileExportSlaughterFileValidation
        
        Private foodChainNotificationField() As SlaughterFileExportSlaughterFileFoodChainNotification
        
        Public Property SLGT_CDE() As String
            Get
                Return Me.sLGT_CDEField
            End Get
            Set
                Me.sLGT_CDEField = value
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
        
        ''' <summary>
        ''' IsNullable:=True makes a Nothing value appear as an empty DEC_DTE element marked
        ''' xsi:nil="true" instead of being left out. Reading such an element sets the property back
        ''' to Nothing, and a present value is written as xs:dateTime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DEC_DTE() As System.Nullable(Of Date)
            Get
                Return Me.dEC_DTEField
            End Get
            Set
                Me.dEC_DTEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SLG_DTE is a plain Date with no flag, so it is always written, as the minimum Date value
        ''' if never set.
        ''' </summary>
        Public Property SLG_DTE() As Date
            Get
                Return Me.sLG_DTEField
            End Get
            Set
                Me.sLG_DTEField = value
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
        
        ''' <summary>
        ''' ORIG_CDE, SLST_CDE and ANWF_CDE_BAG are Strings kept exactly as received, with no code
        ''' lists or checks applied here.
        ''' </summary>
        Public Property ORIG_CDE() As String
            Get
                Return Me.oRIG_CDEField
            End Get
            Set
                Me.oRIG_CDEField = value
            End Set
        End Property
        
        Public Property SLST_CDE() As String
            Get
                Return Me.sLST_CDEField
            End Get
            Set
                Me.sLST_CDEField = value
            End Set
        End Property
        
        Public Property ANWF_CDE_BAG() As String
            Get
                Return Me.aNWF_CDE_BAGField
            End Get
            Set
                Me.aNWF_CDE_BAGField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Party entries are written as repeated Party elements inside the record. Nothing or an
        ''' empty array writes none, and the count of items is unrestricted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Party")>  _
        Public Property Party() As SlaughterFileExportSlaughterFileParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SlaughterLot follows the same flattening. Its items are independent of the Party array,
        ''' and no code links a lot to a party.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterLot")>  _
        Public Property SlaughterLot() As SlaughterFileExportSlaughterFileSlaughterLot()
            Get
                Return Me.slaughterLotField
            End Get
            Set
                Me.slaughterLotField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Document items are written as repeated Document elements, with nothing written for
        ''' Nothing or an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Document")>  _
        Public Property Document() As SlaughterFileExportSlaughterFileDocument()
            Get
                Return Me.documentField
            End Get
            Set
                Me.documentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Validation items are written as repeated Validation elements. Nothing here checks them
        ''' against the other arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Validation")>  _
        Public Property Validation() As SlaughterFileExportSlaughterFileValidation()
            Get
                Return Me.validationField
            End Get
            Set
                Me.validationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FoodChainNotification is the last array of the record and follows the same rule: one
        ''' FoodChainNotification element per item, none for Nothing or empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FoodChainNotification")>  _
        Public Property FoodChainNotification() As SlaughterFileExportSlaughterFileFoodChainNotification()
            Get
                Return Me.foodChainNotificationField
            End Get
            Set
                Me.foodChainNotificationField = value
            End Set
        End Property
    End Class
    
End Namespace
