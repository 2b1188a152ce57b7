' Defines record types for the SanitaryUnitExportSchema XML namespace, one class for each of the
' Capacity, History, PopulationCount and Risk entry kinds. XmlSerializer binds each property to a
' child element of the same name. Each Decimal or Date member is paired with a Boolean Specified
' flag that decides whether it is written and shows whether it was read. The classes do not
' reference one another and share no state, so each record is read or written on its own. CNT_DTE
' in the population count record is the only member serialized as a date without time.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
''' <summary>
''' DebuggerStepThrough makes the debugger skip these accessors. AnonymousType with this namespace
''' binds elements qualified in SanitaryUnitExportSchema, and elements in other namespaces are not
''' bound.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchema")>  _
Public Class SanitaryUnitExportSanitaryUnitCapacity
    
    ''' <summary>
    ''' The code strings in this class are stored as received; null omits the element and empty
    ''' writes an empty one.
    ''' </summary>
    Private pRWA_CDEField As String
    
    Private sUHS_CDEField As String
    
    Private pRQU_CDEField As String
    
    Private aNSB_CDEField As String
    
    ''' <summary>
    ''' Decimal keeps fractional values exactly. XmlSerializer formats it culture-independently, so
    ''' 12.5 is written as "12.5" even on a machine whose locale uses a decimal comma.
    ''' </summary>
    Private cAP_CNTField As Decimal
    
    ''' <summary>
    ''' A Decimal cannot be null, so this flag is the only record of whether CAP_CNT was present.
    ''' </summary>
    Private cAP_CNTFieldSpecified As Boolean
    
    Private aCCA_CDEField As String
    
    Private pOP_CNTField As Decimal
    
    Private pOP_CNTFieldSpecified As Boolean
    
    Private cNT_DTEField As Date
    
    Private cNT_DTEFieldSpecified As Boolean
    
    Private cAG_CNTField As Decimal
    
    Private cAG_CNTFieldSpecified As Boolean
    
    Private sTB_CNTField As Decimal
    
    Private sTB_CNTFieldSpecified As Boolean
    
    Private sUC_BROField As String
    
    Private sUCP_CCYField As Decimal
    
    Private sUCP_CCYFieldSpecified As Boolean
    
    Public Property PRWA_CDE() As String
        Get
            Return Me.pRWA_CDEField
        End Get
        Set
            Me.pRWA_CDEField = value
        End Set
    End Property
    
    Public Property SUHS_CDE() As String
        Get
            Return Me.sUHS_CDEField
        End Get
        Set
            Me.sUHS_CDEField = value
        End Set
    End Property
    
    Public Property PRQU_CDE() As String
        Get
            Return Me.pRQU_CDEField
        End Get
        Set
            Me.pRQU_CDEField = value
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
    ''' CAP_CNT is written only when CAP_CNTSpecified is True. With the flag True, a value of 0
    ''' writes &lt;CAP_CNT&gt;0&lt;/CAP_CNT&gt;; with the flag False, nothing is written. This is
    ''' how a zero count is told apart from a missing one.
    ''' </summary>
    Public Property CAP_CNT() As Decimal
        Get
            Return Me.cAP_CNTField
        End Get
        Set
            Me.cAP_CNTField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides the flag from the XML while the serializer still pairs it with CAP_CNT by
    ''' name. It is set True on input only when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CAP_CNTSpecified() As Boolean
        Get
            Return Me.cAP_CNTFieldSpecified
        End Get
        Set
            Me.cAP_CNTFieldSpecified = value
        End Set
    End Property
    
    Public Property ACCA_CDE() As String
        Get
            Return Me.aCCA_CDEField
        End Get
        Set
            Me.aCCA_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' POP_CNT is stored independently of CAP_CNT; nothing here compares or bounds one against the
    ''' other.
    ''' </summary>
    Public Property POP_CNT() As Decimal
        Get
            Return Me.pOP_CNTField
        End Get
        Set
            Me.pOP_CNTField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After reading, False means POP_CNT was absent and holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property POP_CNTSpecified() As Boolean
        Get
            Return Me.pOP_CNTFieldSpecified
        End Get
        Set
            Me.pOP_CNTFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This CNT_DTE has no DataType setting, so it is written as xs:dateTime with the time of day,
    ''' unlike the CNT_DTE in the population count record.
    ''' </summary>
    Public Property CNT_DTE() As Date
        Get
            Return Me.cNT_DTEField
        End Get
        Set
            Me.cNT_DTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Output omits CNT_DTE unless this flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CNT_DTESpecified() As Boolean
        Get
            Return Me.cNT_DTEFieldSpecified
        End Get
        Set
            Me.cNT_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' CAG_CNT and STB_CNT follow the same pattern as CAP_CNT, each with its own presence flag.
    ''' </summary>
    Public Property CAG_CNT() As Decimal
        Get
            Return Me.cAG_CNTField
        End Get
        Set
            Me.cAG_CNTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CAG_CNTSpecified() As Boolean
        Get
            Return Me.cAG_CNTFieldSpecified
        End Get
        Set
            Me.cAG_CNTFieldSpecified = value
        End Set
    End Property
    
    Public Property STB_CNT() As Decimal
        Get
            Return Me.sTB_CNTField
        End Get
        Set
            Me.sTB_CNTField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each flag must be set alongside its value, or the value is left out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property STB_CNTSpecified() As Boolean
        Get
            Return Me.sTB_CNTFieldSpecified
        End Get
        Set
            Me.sTB_CNTFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' SUC_BRO is a plain string element with no Specified flag; null marks its absence.
    ''' </summary>
    Public Property SUC_BRO() As String
        Get
            Return Me.sUC_BROField
        End Get
        Set
            Me.sUC_BROField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SUCP_CCY is a Decimal, so it gets exact decimal precision and culture-independent
    ''' formatting.
    ''' </summary>
    Public Property SUCP_CCY() As Decimal
        Get
            Return Me.sUCP_CCYField
        End Get
        Set
            Me.sUCP_CCYField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False after reading means SUCP_CCY was absent and holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SUCP_CCYSpecified() As Boolean
        Get
            Return Me.sUCP_CCYFieldSpecified
        End Get
        Set
            Me.sUCP_CCYFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One history entry. All descriptive and code fields are strings, and only the two bounding dates
''' carry Specified flags.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchema")>  _
Public Class SanitaryUnitExportSanitaryUnitHistory
    
    ''' <summary>
    ''' RSP_DES and VTY_DES hold free text exactly as received.
    ''' </summary>
    Private rSP_DESField As String
    
    Private vTY_DESField As String
    
    Private tUST_CDEField As String
    
    Private rIQU_CDEField As String
    
    Private rIQR_CDEField As String
    
    ''' <summary>
    ''' The _CMN strings are kept verbatim, including whitespace and line breaks present in the
    ''' element text.
    ''' </summary>
    Private rSK_QAL_CMNField As String
    
    Private bLST_CDEField As String
    
    Private pBRS_CDEField As String
    
    Private pBST_CDEField As String
    
    Private pPT_BLO_STA_CMNField As String
    
    Private tUBR_CDEField As String
    
    Private bLO_STA_CMNField As String
    
    ''' <summary>
    ''' Lower bound of the entry's period; a Date cannot be null, so the flag below tracks its
    ''' presence.
    ''' </summary>
    Private dTE_FRMField As Date
    
    Private dTE_FRMFieldSpecified As Boolean
    
    Private dTE_TOField As Date
    
    Private dTE_TOFieldSpecified As Boolean
    
    Public Property RSP_DES() As String
        Get
            Return Me.rSP_DESField
        End Get
        Set
            Me.rSP_DESField = value
        End Set
    End Property
    
    Public Property VTY_DES() As String
        Get
            Return Me.vTY_DESField
        End Get
        Set
            Me.vTY_DESField = value
        End Set
    End Property
    
    Public Property TUST_CDE() As String
        Get
            Return Me.tUST_CDEField
        End Get
        Set
            Me.tUST_CDEField = value
        End Set
    End Property
    
    Public Property RIQU_CDE() As String
        Get
            Return Me.rIQU_CDEField
        End Get
        Set
            Me.rIQU_CDEField = value
        End Set
    End Property
    
    Public Property RIQR_CDE() As String
        Get
            Return Me.rIQR_CDEField
        End Get
        Set
            Me.rIQR_CDEField = value
        End Set
    End Property
    
    Public Property RSK_QAL_CMN() As String
        Get
            Return Me.rSK_QAL_CMNField
        End Get
        Set
            Me.rSK_QAL_CMNField = value
        End Set
    End Property
    
    Public Property BLST_CDE() As String
        Get
            Return Me.bLST_CDEField
        End Get
        Set
            Me.bLST_CDEField = value
        End Set
    End Property
    
    Public Property PBRS_CDE() As String
        Get
            Return Me.pBRS_CDEField
        End Get
        Set
            Me.pBRS_CDEField = value
        End Set
    End Property
    
    Public Property PBST_CDE() As String
        Get
            Return Me.pBST_CDEField
        End Get
        Set
            Me.pBST_CDEField = value
        End Set
    End Property
    
    Public Property PPT_BLO_STA_CMN() As String
        Get
            Return Me.pPT_BLO_STA_CMNField
        End Get
        Set
            Me.pPT_BLO_STA_CMNField = value
        End Set
    End Property
    
    Public Property TUBR_CDE() As String
        Get
            Return Me.tUBR_CDEField
        End Get
        Set
            Me.tUBR_CDEField = value
        End Set
    End Property
    
    Public Property BLO_STA_CMN() As String
        Get
            Return Me.bLO_STA_CMNField
        End Get
        Set
            Me.bLO_STA_CMNField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime only when DTE_FRMSpecified is True. The class enforces no ordering
    ''' between DTE_FRM and DTE_TO.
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
    ''' Set True on input only when &lt;DTE_FRM&gt; appears in the entry.
    ''' </summary>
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
    ''' DTE_TO without its flag set is omitted from output. After reading, a False DTE_TOSpecified
    ''' means no end date was sent, even though DTE_TO still holds the default Date value.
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
    ''' XmlIgnore keeps this flag out of the XML itself.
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
End Class

''' <summary>
''' One population count entry, with code strings and three Decimal counts, each having its own
''' presence flag, plus a date-only count date.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchema")>  _
Public Class SanitaryUnitExportSanitaryUnitPopulationCount
    
    Private pRUN_CDEField As String
    
    Private aNSB_CDEField As String
    
    Private aGEC_CDEField As String
    
    ''' <summary>
    ''' MAL_CNT and FEM_CNT are Decimals, so presence is tracked by their flags rather than by null.
    ''' </summary>
    Private mAL_CNTField As Decimal
    
    Private mAL_CNTFieldSpecified As Boolean
    
    Private fEM_CNTField As Decimal
    
    Private fEM_CNTFieldSpecified As Boolean
    
    Private tOT_CNTField As Decimal
    
    Private tOT_CNTFieldSpecified As Boolean
    
    Private cNT_DTEField As Date
    
    Private cNT_DTEFieldSpecified As Boolean
    
    Public Property PRUN_CDE() As String
        Get
            Return Me.pRUN_CDEField
        End Get
        Set
            Me.pRUN_CDEField = value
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
    
    Public Property AGEC_CDE() As String
        Get
            Return Me.aGEC_CDEField
        End Get
        Set
            Me.aGEC_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MAL_CNT is written only when MAL_CNTSpecified is True.
    ''' </summary>
    Public Property MAL_CNT() As Decimal
        Get
            Return Me.mAL_CNTField
        End Get
        Set
            Me.mAL_CNTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MAL_CNTSpecified() As Boolean
        Get
            Return Me.mAL_CNTFieldSpecified
        End Get
        Set
            Me.mAL_CNTFieldSpecified = value
        End Set
    End Property
    
    Public Property FEM_CNT() As Decimal
        Get
            Return Me.fEM_CNTField
        End Get
        Set
            Me.fEM_CNTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FEM_CNTSpecified() As Boolean
        Get
            Return Me.fEM_CNTFieldSpecified
        End Get
        Set
            Me.fEM_CNTFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' TOT_CNT is stored independently and is never computed from MAL_CNT and FEM_CNT. Setting
    ''' MAL_CNT to 3 and FEM_CNT to 4 leaves TOT_CNT unchanged, and its own flag still decides
    ''' whether it is written.
    ''' </summary>
    Public Property TOT_CNT() As Decimal
        Get
            Return Me.tOT_CNTField
        End Get
        Set
            Me.tOT_CNTField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False after reading means TOT_CNT was absent and holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TOT_CNTSpecified() As Boolean
        Get
            Return Me.tOT_CNTFieldSpecified
        End Get
        Set
            Me.tOT_CNTFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" serializes CNT_DTE as xs:date, so only the calendar date is written. A value
    ''' carrying an afternoon time is written without it and reads back at midnight of the same day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property CNT_DTE() As Date
        Get
            Return Me.cNT_DTEField
        End Get
        Set
            Me.cNT_DTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CNT_DTE is omitted from output unless this flag is True, and the flag is set True on input
    ''' when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CNT_DTESpecified() As Boolean
        Get
            Return Me.cNT_DTEFieldSpecified
        End Get
        Set
            Me.cNT_DTEFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One risk entry: string codes and description, plus an optional start and end date that each have
''' a presence flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchema")>  _
Public Class SanitaryUnitExportSanitaryUnitRisk
    
    ''' <summary>
    ''' DES is free text kept exactly as received.
    ''' </summary>
    Private dESField As String
    
    Private rSST_CDEField As String
    
    Private rIST_CDEField As String
    
    Private dTE_FRMField As Date
    
    Private dTE_FRMFieldSpecified As Boolean
    
    Private dTE_TOField As Date
    
    Private dTE_TOFieldSpecified As Boolean
    
    Private rIOG_CDEField As String
    
    Public Property DES() As String
        Get
            Return Me.dESField
        End Get
        Set
            Me.dESField = value
        End Set
    End Property
    
    Public Property RSST_CDE() As String
        Get
            Return Me.rSST_CDEField
        End Get
        Set
            Me.rSST_CDEField = value
        End Set
    End Property
    
    Public Property RIST_CDE() As String
        Get
            Return Me.rIST_CDEField
        End Get
        Set
            Me.rIST_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DTE_FRM is written as xs:dateTime only when DTE_FRMSpecified is True.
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
    ''' After reading, False means no start date was present.
    ''' </summary>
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
    ''' Nothing checks DTE_TO against DTE_FRM; each date is bound independently.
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
    ''' A False value after reading means the entry had no DTE_TO element.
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
    ''' RIOG_CDE is a plain string element, omitted when null.
    ''' </summary>
    Public Property RIOG_CDE() As String
        Get
            Return Me.rIOG_CDEField
        End Get
        Set
            Me.rIOG_CDEField = value
        End Set
    End Property
End Class
End Namespace
