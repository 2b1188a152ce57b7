Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchema")>  _
    Public Class SanitaryUnitExport
        
        Private sanitaryUnitField() As SanitaryUnitExportSanitaryUnit
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
        Public Property SanitaryUnit() As SanitaryUnitExportSanitaryUnit()
            Get
                Return Me.sanitaryUnitField
            End Get
            Set
                Me.sanitaryUnitField = value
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchem"& _ 
        "a")>  _
    Public Class SanitaryUnitExportSanitaryUnit
        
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
        
        Private uPD_DTE_FRMField As Date
        
        Private uPD_DTE_FRMFieldSpecified As Boolean
        
        Private uPD_DTE_TOField As Date
        
        Private uPD_DTE_TOFieldSpecified As Boolean
        
        Private fCLT_CDEField As String
        
        Private fCLT_NAMField As String
        
        Private fCLT_REF_NBRField As String
        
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
        
        Private iDP_FLGField As Boolean
        
        Private partyField() As SanitaryUnitExportSanitaryUnitParty
        
        Private locationField() As SanitaryUnitExportSanitaryUnitLocation
        
        Private productionUnitField() As SanitaryUnitExportSanitaryUnitProductionUnit
        
        Private markingField() As SanitaryUnitExportSanitaryUnitMarking
        
        Private capacityField() As SanitaryUnitExportSanitaryUnitCapacity
        
        Private historyField() As SanitaryUnitExportSanitaryUnitHistory
        
        Private populationCountField() As SanitaryUnitExportSanitaryUnitPopulationCount
        
        Private riskField() As SanitaryUnitExportSanitaryUnitRisk
        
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
        
        Public Property UPD_DTE_FRM() As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set
                Me.uPD_DTE_FRMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UPD_DTE_FRMSpecified() As Boolean
            Get
                Return Me.uPD_DTE_FRMFieldSpecified
            End Get
            Set
                Me.uPD_DTE_FRMFieldSpecified = value
            End Set
        End Property
        
        Public Property UPD_DTE_TO() As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set
                Me.uPD_DTE_TOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UPD_DTE_TOSpecified() As Boolean
            Get
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set
                Me.uPD_DTE_TOFieldSpecified = value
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
        
        Public Property IDP_FLG() As Boolean
            Get
                Return Me.iDP_FLGField
            End Get
            Set
                Me.iDP_FLGField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Party")>  _
        Public Property Party() As SanitaryUnitExportSanitaryUnitParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Location")>  _
        Public Property Location() As SanitaryUnitExportSanitaryUnitLocation()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ProductionUnit")>  _
        Public Property ProductionUnit() As SanitaryUnitExportSanitaryUnitProductionUnit()
            Get
                Return Me.productionUnitField
            End Get
            Set
                Me.productionUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Marking")>  _
        Public Property Marking() As SanitaryUnitExportSanitaryUnitMarking()
            Get
                Return Me.markingField
            End Get
            Set
                Me.markingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Capacity")>  _
        Public Property Capacity() As SanitaryUnitExportSanitaryUnitCapacity()
            Get
                Return Me.capacityField
            End Get
            Set
                Me.capacityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("History")>  _
        Public Property History() As SanitaryUnitExportSanitaryUnitHistory()
            Get
                Return Me.historyField
            End Get
            Set
                Me.historyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("PopulationCount")>  _
        Public Property PopulationCount() As SanitaryUnitExportSanitaryUnitPopulationCount()
            Get
                Return Me.populationCountField
            End Get
            Set
                Me.populationCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Risk")>  _
        Public Property Risk() As SanitaryUnitExportSanitaryUnitRisk()
            Get
                Return Me.riskField
            End Get
            Set
                Me.riskField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchem"& _ 
        "a")>  _
    Public Class SanitaryUnitExportSanitaryUnitParty
        
        Private sPTP_CDEField As String
        
        Private cDEField As String
        
        Private nAMField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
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
        
        Public Property SPTP_CDE() As String
            Get
                Return Me.sPTP_CDEField
            End Get
            Set
                Me.sPTP_CDEField = value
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
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchem"& _ 
        "a")>  _
    Public Class SanitaryUnitExportSanitaryUnitLocation
        
        Private sLTP_CDEField As String
        
        Private fLTP_CDEField As String
        
        Private rEF_NBRField As String
        
        Private aL1Field As String
        
        Private aL2Field As String
        
        Private sTRField As String
        
        Private sTRT_CDEField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private cTRY_CDEField As String
        
        Private tPHField As String
        
        Private fAXField As String
        
        Private gEO_XField As Long
        
        Private gEO_YField As Long
        
        Private nISField As String
        
        Private nBRField As String
        
        Private bOXField As String
        
        Private sTR_LTHField As Long
        
        Public Property SLTP_CDE() As String
            Get
                Return Me.sLTP_CDEField
            End Get
            Set
                Me.sLTP_CDEField = value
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
        
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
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
        
        Public Property STRT_CDE() As String
            Get
                Return Me.sTRT_CDEField
            End Get
            Set
                Me.sTRT_CDEField = value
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
        
        Public Property FAX() As String
            Get
                Return Me.fAXField
            End Get
            Set
                Me.fAXField = value
            End Set
        End Property
        
        Public Property GEO_X() As Long
            Get
                Return Me.gEO_XField
            End Get
            Set
                Me.gEO_XField = value
            End Set
        End Property
        
        Public Property GEO_Y() As Long
            Get
                Return Me.gEO_YField
            End Get
            Set
                Me.gEO_YField = value
            End Set
        End Property
        
        Public Property NIS() As String
            Get
                Return Me.nISField
            End Get
            Set
                Me.nISField = value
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
        
        Public Property STR_LTH() As Long
            Get
                Return Me.sTR_LTHField
            End Get
            Set
                Me.sTR_LTHField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchem"& _ 
        "a")>  _
    Public Class SanitaryUnitExportSanitaryUnitProductionUnit
        
        Private rEF_NBRField As String
        
        Private pRC_REF_NBRField As String
        
        Private pRC_NAMField As String
        
        Private pRC_STRField As String
        
        Private pRC_NBRField As String
        
        Private pRC_ZIPField As String
        
        Private pRC_CTYField As String
        
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        Public Property PRC_REF_NBR() As String
            Get
                Return Me.pRC_REF_NBRField
            End Get
            Set
                Me.pRC_REF_NBRField = value
            End Set
        End Property
        
        Public Property PRC_NAM() As String
            Get
                Return Me.pRC_NAMField
            End Get
            Set
                Me.pRC_NAMField = value
            End Set
        End Property
        
        Public Property PRC_STR() As String
            Get
                Return Me.pRC_STRField
            End Get
            Set
                Me.pRC_STRField = value
            End Set
        End Property
        
        Public Property PRC_NBR() As String
            Get
                Return Me.pRC_NBRField
            End Get
            Set
                Me.pRC_NBRField = value
            End Set
        End Property
        
        Public Property PRC_ZIP() As String
            Get
                Return Me.pRC_ZIPField
            End Get
            Set
                Me.pRC_ZIPField = value
            End Set
        End Property
        
        Public Property PRC_CTY() As String
            Get
                Return Me.pRC_CTYField
            End Get
            Set
                Me.pRC_CTYField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchem"& _ 
        "a")>  _
    Public Class SanitaryUnitExportSanitaryUnitMarking
        
        Private mACT_CDEField As String
        
        Private nBRField As String
        
        Private cDGField As String
        
        Private rEF_NBRField As String
        
        Public Property MACT_CDE() As String
            Get
                Return Me.mACT_CDEField
            End Get
            Set
                Me.mACT_CDEField = value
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
        
        Public Property CDG() As String
            Get
                Return Me.cDGField
            End Get
            Set
                Me.cDGField = value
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
    End Class
    
End Namespace
