' Maps a production unit export for XmlSerializer: a ProductionUnitExport root with User,
' SecurityToken, ReturnCode and ReturnMessage attributes and a flattened list of
' ProductionUnitExportProductionUnit records. Each record links reference numbers and codes
' (PRUN_REF_NBR, SNUN_CDE, FCLT_CDE, ANML_REF_NBR). It also has two optional dates, DTE_IN and
' DTE_OUT, each paired with its own Specified flag that decides whether the date is written.
' Finally it carries a Long PRUN_IDX, which has no such flag and is therefore always present in
' the output.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitExpor"& _ 
        "tSchema")>  _
    Public Class ProductionUnitExport
        
        Private productionUnitField() As ProductionUnitExportProductionUnit
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' Each entry is written as its own ProductionUnit element directly under the root, with no
        ''' wrapping list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProductionUnit")>  _
        Public Property ProductionUnit() As ProductionUnitExportProductionUnit()
            Get
                Return Me.productionUnitField
            End Get
            Set
                Me.productionUnitField = value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitExpor"& _ 
        "tSchema")>  _
    Public Class ProductionUnitExportProductionUnit
        
        Private pRUN_REF_NBRField As String
        
        Private sNUN_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private aNML_REF_NBRField As String
        
        ''' <summary>
        ''' The two date fields cannot be Nothing, so each relies on its matching Specified field to
        ''' record whether the element was present.
        ''' </summary>
        Private dTE_INField As Date
        
        Private dTE_INFieldSpecified As Boolean
        
        Private dTE_OUTField As Date
        
        Private dTE_OUTFieldSpecified As Boolean
        
        ''' <summary>
        ''' PRUN_IDX has no Specified partner, so it is always written, as 0 if never assigned.
        ''' Reading a document without it also leaves 0, which means 0 cannot be told apart from an
        ''' absent value.
        ''' </summary>
        Private pRUN_IDXField As Long
        
        Public Property PRUN_REF_NBR() As String
            Get
                Return Me.pRUN_REF_NBRField
            End Get
            Set
                Me.pRUN_REF_NBRField = value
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
        
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = value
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
        
        Public Property DTE_IN() As Date
            Get
                Return Me.dTE_INField
            End Get
            Set
                Me.dTE_INField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True along with DTE_IN for the date to be written. A record read from a
        ''' document with no DTE_IN element keeps this False and DTE_IN at the Date default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_INSpecified() As Boolean
            Get
                Return Me.dTE_INFieldSpecified
            End Get
            Set
                Me.dTE_INFieldSpecified = value
            End Set
        End Property
        
        Public Property DTE_OUT() As Date
            Get
                Return Me.dTE_OUTField
            End Get
            Set
                Me.dTE_OUTField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DTE_OUT's flag is independent of DTE_IN's. For example, DTE_INSpecified True with
        ''' DTE_OUTSpecified False writes DTE_IN only, which suits a unit that has been entered but
        ''' not left.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_OUTSpecified() As Boolean
            Get
                Return Me.dTE_OUTFieldSpecified
            End Get
            Set
                Me.dTE_OUTFieldSpecified = value
            End Set
        End Property
        
        Public Property PRUN_IDX() As Long
            Get
                Return Me.pRUN_IDXField
            End Get
            Set
                Me.pRUN_IDXField = value
            End Set
        End Property
    End Class
    
End Namespace
