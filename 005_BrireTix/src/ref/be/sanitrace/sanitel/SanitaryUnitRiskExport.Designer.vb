Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitRiskExport.xsd")>  _
    Public Class SanitaryUnitRiskExport
        
        Private sanitaryUnitField() As SanitaryUnitRiskExportSanitaryUnit
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
        Public Property SanitaryUnit() As SanitaryUnitRiskExportSanitaryUnit()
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitRiskExport.xsd")>  _
    Public Class SanitaryUnitRiskExportSanitaryUnit
        
        Private sanitaryUnitRiskInfoField() As SanitaryUnitRiskExportSanitaryUnitSanitaryUnitRiskInfo
        
        Private sNUN_CDEField As String
        
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnitRiskInfo")>  _
        Public Property SanitaryUnitRiskInfo() As SanitaryUnitRiskExportSanitaryUnitSanitaryUnitRiskInfo()
            Get
                Return Me.sanitaryUnitRiskInfoField
            End Get
            Set
                Me.sanitaryUnitRiskInfoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitRiskExport.xsd")>  _
    Public Class SanitaryUnitRiskExportSanitaryUnitSanitaryUnitRiskInfo
        
        Private sNRS_RIIM_CDEField As String
        
        Private sNRS_RIIM_NAMField As String
        
        Private sNRS_RIST_CDEField As String
        
        Private sNRS_RSST_CDEField As String
        
        Private sNRS_RIOG_CDEField As String
        
        Private sNRS_DTE_FRMField As Date
        
        Private sNRS_DTE_FRMFieldSpecified As Boolean
        
        Private sNRS_DTE_TOField As Date
        
        Private sNRS_DTE_TOFieldSpecified As Boolean
        
        Public Property SNRS_RIIM_CDE() As String
            Get
                Return Me.sNRS_RIIM_CDEField
            End Get
            Set
                Me.sNRS_RIIM_CDEField = value
            End Set
        End Property
        
        Public Property SNRS_RIIM_NAM() As String
            Get
                Return Me.sNRS_RIIM_NAMField
            End Get
            Set
                Me.sNRS_RIIM_NAMField = value
            End Set
        End Property
        
        Public Property SNRS_RIST_CDE() As String
            Get
                Return Me.sNRS_RIST_CDEField
            End Get
            Set
                Me.sNRS_RIST_CDEField = value
            End Set
        End Property
        
        Public Property SNRS_RSST_CDE() As String
            Get
                Return Me.sNRS_RSST_CDEField
            End Get
            Set
                Me.sNRS_RSST_CDEField = value
            End Set
        End Property
        
        Public Property SNRS_RIOG_CDE() As String
            Get
                Return Me.sNRS_RIOG_CDEField
            End Get
            Set
                Me.sNRS_RIOG_CDEField = value
            End Set
        End Property
        
        Public Property SNRS_DTE_FRM() As Date
            Get
                Return Me.sNRS_DTE_FRMField
            End Get
            Set
                Me.sNRS_DTE_FRMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SNRS_DTE_FRMSpecified() As Boolean
            Get
                Return Me.sNRS_DTE_FRMFieldSpecified
            End Get
            Set
                Me.sNRS_DTE_FRMFieldSpecified = value
            End Set
        End Property
        
        Public Property SNRS_DTE_TO() As Date
            Get
                Return Me.sNRS_DTE_TOField
            End Get
            Set
                Me.sNRS_DTE_TOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SNRS_DTE_TOSpecified() As Boolean
            Get
                Return Me.sNRS_DTE_TOFieldSpecified
            End Get
            Set
                Me.sNRS_DTE_TOFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitRiskExportRequestSchema")>  _
    Public Class SanitaryUnitRiskExportRequest
        
        Private sanitaryUnitField() As SanitaryUnitRiskExportRequestSanitaryUnit
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
        Public Property SanitaryUnit() As SanitaryUnitRiskExportRequestSanitaryUnit()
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitRiskExportRequestSchema")>  _
    Public Class SanitaryUnitRiskExportRequestSanitaryUnit
        
        Private sNUN_CDEField As String
        
        Private sTART_DTEField As Date
        
        Private sTART_DTEFieldSpecified As Boolean
        
        Private eND_DTEField As Date
        
        Private eND_DTEFieldSpecified As Boolean
        
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        Public Property START_DTE() As Date
            Get
                Return Me.sTART_DTEField
            End Get
            Set
                Me.sTART_DTEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property START_DTESpecified() As Boolean
            Get
                Return Me.sTART_DTEFieldSpecified
            End Get
            Set
                Me.sTART_DTEFieldSpecified = value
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
    End Class
    
End Namespace
