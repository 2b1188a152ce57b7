Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitOverviewE"& _ 
        "xportSchema")>  _
    Public Class SanitaryUnitOverviewExportSanitaryUnit
        
        Private sUTP_CDEField As String
        
        Private cDEField As String
        
        Private nAMField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private aNSB_CDE_BAGField As String
        
        Private pBST_CDEField As String
        
        Private pBRS_CDEField As String
        
        Private sUKD_CDEField As String
        
        Private pRQU_CDE_BAGField As String
        
        Private pRWA_CDE_BAGField As String
        
        Private sUHS_CDE_BAGField As String
        
        Private pOP_CNTField As Decimal
        
        Private pOP_CNTFieldSpecified As Boolean
        
        Private uPD_DTEField As Date
        
        Private uPD_DTEFieldSpecified As Boolean
        
        Private fCLT_CDEField As String
        
        Private fCLT_NAMField As String
        
        Private fCLT_REF_NBRField As String
        
        Private fCLT_EXT_REF_NBRField As String
        
        Private fLTP_CDEField As String
        
        Private fALO_REF_NBRField As String
        
        Private aL1Field As String
        
        Private aL2Field As String
        
        Private sTRField As String
        
        Private nBRField As String
        
        Private bOXField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private cTRY_CDEField As String
        
        Private tPHField As String
        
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
        
        Private rSP_TPHField As String
        
        Private tUST_CDEField As String
        
        Private gEO_LATField As Decimal
        
        Private gEO_LATFieldSpecified As Boolean
        
        Private gEO_LONField As Decimal
        
        Private gEO_LONFieldSpecified As Boolean
        
        Private gEO_XField As Decimal
        
        Private gEO_XFieldSpecified As Boolean
        
        Private gEO_YField As Decimal
        
        Private gEO_YFieldSpecified As Boolean
        
        Private gXYS_CDEField As String
        
        Private gEO_STR_LTHField As Decimal
        
        Private gEO_STR_LTHFieldSpecified As Boolean
        
        Private gEO_PLG_DEFField As String
        
        Private gIS_REFField As String
        
        Private bEG_DTEField As Date
        
        Private bEG_DTEFieldSpecified As Boolean
        
        Private eND_DTEField As Date
        
        Private eND_DTEFieldSpecified As Boolean
        
        Private iDP_FLGField As Boolean
        
        Public Property SUTP_CDE() As String
            Get
                Return Me.sUTP_CDEField
            End Get
            Set
                Me.sUTP_CDEField = value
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
        
        Public Property PBST_CDE() As String
            Get
                Return Me.pBST_CDEField
            End Get
            Set
                Me.pBST_CDEField = value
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
        
        Public Property SUKD_CDE() As String
            Get
                Return Me.sUKD_CDEField
            End Get
            Set
                Me.sUKD_CDEField = value
            End Set
        End Property
        
        Public Property PRQU_CDE_BAG() As String
            Get
                Return Me.pRQU_CDE_BAGField
            End Get
            Set
                Me.pRQU_CDE_BAGField = value
            End Set
        End Property
        
        Public Property PRWA_CDE_BAG() As String
            Get
                Return Me.pRWA_CDE_BAGField
            End Get
            Set
                Me.pRWA_CDE_BAGField = value
            End Set
        End Property
        
        Public Property SUHS_CDE_BAG() As String
            Get
                Return Me.sUHS_CDE_BAGField
            End Get
            Set
                Me.sUHS_CDE_BAGField = value
            End Set
        End Property
        
        Public Property POP_CNT() As Decimal
            Get
                Return Me.pOP_CNTField
            End Get
            Set
                Me.pOP_CNTField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property POP_CNTSpecified() As Boolean
            Get
                Return Me.pOP_CNTFieldSpecified
            End Get
            Set
                Me.pOP_CNTFieldSpecified = value
            End Set
        End Property
        
        Public Property UPD_DTE() As Date
            Get
                Return Me.uPD_DTEField
            End Get
            Set
                Me.uPD_DTEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UPD_DTESpecified() As Boolean
            Get
                Return Me.uPD_DTEFieldSpecified
            End Get
            Set
                Me.uPD_DTEFieldSpecified = value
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
        
        Public Property FCLT_REF_NBR() As String
            Get
                Return Me.fCLT_REF_NBRField
            End Get
            Set
                Me.fCLT_REF_NBRField = value
            End Set
        End Property
        
        Public Property FCLT_EXT_REF_NBR() As String
            Get
                Return Me.fCLT_EXT_REF_NBRField
            End Get
            Set
                Me.fCLT_EXT_REF_NBRField = value
            End Set
        End Property
        
        Public Property FLTP_CDE() As String
            Get
                Return Me.fLTP_CDEField
            End Get
            Set
                Me.fLTP_CDEField = value
            End Set
        End Property
        
        Public Property FALO_REF_NBR() As String
            Get
                Return Me.fALO_REF_NBRField
            End Get
            Set
                Me.fALO_REF_NBRField = value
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
        
        Public Property TPH() As String
            Get
                Return Me.tPHField
            End Get
            Set
                Me.tPHField = value
            End Set
        End Property
        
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
        
        Public Property RSP_TPH() As String
            Get
                Return Me.rSP_TPHField
            End Get
            Set
                Me.rSP_TPHField = value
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
        
        Public Property GEO_LAT() As Decimal
            Get
                Return Me.gEO_LATField
            End Get
            Set
                Me.gEO_LATField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_LATSpecified() As Boolean
            Get
                Return Me.gEO_LATFieldSpecified
            End Get
            Set
                Me.gEO_LATFieldSpecified = value
            End Set
        End Property
        
        Public Property GEO_LON() As Decimal
            Get
                Return Me.gEO_LONField
            End Get
            Set
                Me.gEO_LONField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_LONSpecified() As Boolean
            Get
                Return Me.gEO_LONFieldSpecified
            End Get
            Set
                Me.gEO_LONFieldSpecified = value
            End Set
        End Property
        
        Public Property GEO_X() As Decimal
            Get
                Return Me.gEO_XField
            End Get
            Set
                Me.gEO_XField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_XSpecified() As Boolean
            Get
                Return Me.gEO_XFieldSpecified
            End Get
            Set
                Me.gEO_XFieldSpecified = value
            End Set
        End Property
        
        Public Property GEO_Y() As Decimal
            Get
                Return Me.gEO_YField
            End Get
            Set
                Me.gEO_YField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_YSpecified() As Boolean
            Get
                Return Me.gEO_YFieldSpecified
            End Get
            Set
                Me.gEO_YFieldSpecified = value
            End Set
        End Property
        
        Public Property GXYS_CDE() As String
            Get
                Return Me.gXYS_CDEField
            End Get
            Set
                Me.gXYS_CDEField = value
            End Set
        End Property
        
        Public Property GEO_STR_LTH() As Decimal
            Get
                Return Me.gEO_STR_LTHField
            End Get
            Set
                Me.gEO_STR_LTHField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_STR_LTHSpecified() As Boolean
            Get
                Return Me.gEO_STR_LTHFieldSpecified
            End Get
            Set
                Me.gEO_STR_LTHFieldSpecified = value
            End Set
        End Property
        
        Public Property GEO_PLG_DEF() As String
            Get
                Return Me.gEO_PLG_DEFField
            End Get
            Set
                Me.gEO_PLG_DEFField = value
            End Set
        End Property
        
        Public Property GIS_REF() As String
            Get
                Return Me.gIS_REFField
            End Get
            Set
                Me.gIS_REFField = value
            End Set
        End Property
        
        Public Property BEG_DTE() As Date
            Get
                Return Me.bEG_DTEField
            End Get
            Set
                Me.bEG_DTEField = value
            End Set
        End Property
        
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
        
        Public Property IDP_FLG() As Boolean
            Get
                Return Me.iDP_FLGField
            End Get
            Set
                Me.iDP_FLGField = value
            End Set
        End Property
    End Class
    
End Namespace
