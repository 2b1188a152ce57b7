' Maps a marking series overview export XML document onto objects through XmlSerializer.
' MarkingSeriesOverviewExport is the root, with four string attributes and an array built from
' repeated MarkingSeries elements, each becoming one MarkingSeriesOverviewExportMarkingSeries. The
' record's members are strings except two Date values. Each Date value has a Specified flag that
' the serializer consults when writing and sets when reading. No code here converts, validates or
' relates values, so the serializer's element-to-property mapping is the whole data path.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
''' <summary>
''' This root binds only documents whose elements are in the MarkingSeriesOverviewExportSchema
''' namespace. DebuggerStepThrough keeps the debugger out of these accessors.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesOverviewExportSchema")>  _
Public Class MarkingSeriesOverviewExport
    
    ''' <summary>
    ''' Backing array for the MarkingSeries elements; while it is null, none are written.
    ''' </summary>
    Private markingSeriesField() As MarkingSeriesOverviewExportMarkingSeries
    
    Private userField As String
    
    Private securityTokenField As String
    
    Private returnCodeField As String
    
    Private returnMessageField As String
    
    ''' <summary>
    ''' Items become sibling &lt;MarkingSeries&gt; elements under the root, with no wrapper element,
    ''' and are read back in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MarkingSeries")>  _
    Public Property MarkingSeries() As MarkingSeriesOverviewExportMarkingSeries()
        Get
            Return Me.markingSeriesField
        End Get
        Set
            Me.markingSeriesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The four header values are written as attributes of the root, and each is omitted when null.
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
''' One instance per MarkingSeries element. Each property maps to a child element with exactly its
''' own name, because no XML attributes rename them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesOverviewExportSchema")>  _
Public Class MarkingSeriesOverviewExportMarkingSeries
    
    Private aNTP_CDEField As String
    
    ''' <summary>
    ''' SEQ_BEG and SEQ_END are strings, so leading zeros and non-digit characters round-trip
    ''' exactly. Nothing here checks that SEQ_BEG does not exceed SEQ_END.
    ''' </summary>
    Private sEQ_BEGField As String
    
    Private sEQ_ENDField As String
    
    Private mACT_CDEField As String
    
    Private cNTField As String
    
    Private sNUN_CDEField As String
    
    Private nAMField As String
    
    Private sTRField As String
    
    Private nBRField As String
    
    Private zIPField As String
    
    Private cTYField As String
    
    Private mCPField As String
    
    ''' <summary>
    ''' A Date cannot be null, so the flag below records whether ALC_DTE was present.
    ''' </summary>
    Private aLC_DTEField As Date
    
    Private aLC_DTEFieldSpecified As Boolean
    
    Private uPD_DTEField As Date
    
    Private uPD_DTEFieldSpecified As Boolean
    
    Private oISN_CDEField As String
    
    Private oITP_CDEField As String
    
    Private oILB_CDEField As String
    
    Private cTRYField As String
    
    Private oRIM_CDEField As String
    
    Private rEF_NBRField As String
    
    Private mSAL_CDEField As String
    
    Public Property ANTP_CDE() As String
        Get
            Return Me.aNTP_CDEField
        End Get
        Set
            Me.aNTP_CDEField = value
        End Set
    End Property
    
    Public Property SEQ_BEG() As String
        Get
            Return Me.sEQ_BEGField
        End Get
        Set
            Me.sEQ_BEGField = value
        End Set
    End Property
    
    Public Property SEQ_END() As String
        Get
            Return Me.sEQ_ENDField
        End Get
        Set
            Me.sEQ_ENDField = value
        End Set
    End Property
    
    Public Property MACT_CDE() As String
        Get
            Return Me.mACT_CDEField
        End Get
        Set
            Me.mACT_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CNT is a string rather than a number, so whatever text the document holds is kept verbatim
    ''' and never parsed.
    ''' </summary>
    Public Property CNT() As String
        Get
            Return Me.cNTField
        End Get
        Set
            Me.cNTField = value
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
    
    ''' <summary>
    ''' Written only when ALC_DTESpecified is True, as an xs:dateTime value, since no DataType is
    ''' set.
    ''' </summary>
    Public Property ALC_DTE() As Date
        Get
            Return Me.aLC_DTEField
        End Get
        Set
            Me.aLC_DTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides the flag itself, and the serializer sets it True on input when
    ''' &lt;ALC_DTE&gt; appears. False means ALC_DTE holds the default Date value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ALC_DTESpecified() As Boolean
        Get
            Return Me.aLC_DTEFieldSpecified
        End Get
        Set
            Me.aLC_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' UPD_DTE follows the same rule: it is omitted from output unless UPD_DTESpecified is True.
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
    ''' After reading, False means no UPD_DTE element was present.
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
    
    Public Property OISN_CDE() As String
        Get
            Return Me.oISN_CDEField
        End Get
        Set
            Me.oISN_CDEField = value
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
    
    ''' <summary>
    ''' CTRY is kept as received, with no conversion or validation.
    ''' </summary>
    Public Property CTRY() As String
        Get
            Return Me.cTRYField
        End Get
        Set
            Me.cTRYField = value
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
    
    Public Property REF_NBR() As String
        Get
            Return Me.rEF_NBRField
        End Get
        Set
            Me.rEF_NBRField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MSAL_CDE, like the other code strings, is omitted when null and written as an empty element
    ''' when empty.
    ''' </summary>
    Public Property MSAL_CDE() As String
        Get
            Return Me.mSAL_CDEField
        End Get
        Set
            Me.mSAL_CDEField = value
        End Set
    End Property
End Class
End Namespace
