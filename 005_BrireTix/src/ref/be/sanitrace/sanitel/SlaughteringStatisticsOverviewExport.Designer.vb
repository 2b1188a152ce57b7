Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServicess/SlaughteringStatist" &  _
        "icsOverviewExport")>  _
    Public Class SlaughteringStatisticsOverviewExport
        
        Private slaughteringDayField() As SlaughteringStatisticsOverviewExportSlaughteringDay
        
        Private slaughteringTotalField() As SlaughteringStatisticsOverviewExportSlaughteringTotal
        
        Private statusCodeField As String
        
        Private statusMessageField As String
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        <System.Xml.Serialization.XmlElementAttribute("SlaughteringDay")>  _
        Public Property SlaughteringDay() As SlaughteringStatisticsOverviewExportSlaughteringDay()
            Get
                Return Me.slaughteringDayField
            End Get
            Set
                Me.slaughteringDayField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SlaughteringTotal")>  _
        Public Property SlaughteringTotal() As SlaughteringStatisticsOverviewExportSlaughteringTotal()
            Get
                Return Me.slaughteringTotalField
            End Get
            Set
                Me.slaughteringTotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property StatusMessage() As String
            Get
                Return Me.statusMessageField
            End Get
            Set
                Me.statusMessageField = value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServicess/SlaughteringStatist" &  _
        "icsOverviewExport")>  _
    Public Class SlaughteringStatisticsOverviewExportSlaughteringDay
        
        Private fCLT_REF_NBRField As String
        
        Private oCR_DTEField As Date
        
        Private slaughteringStatisticField() As SlaughteringStatisticsOverviewExportSlaughteringDaySlaughteringStatistic
        
        Public Property FCLT_REF_NBR() As String
            Get
                Return Me.fCLT_REF_NBRField
            End Get
            Set
                Me.fCLT_REF_NBRField = value
            End Set
        End Property
        
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SlaughteringStatistic")>  _
        Public Property SlaughteringStatistic() As SlaughteringStatisticsOverviewExportSlaughteringDaySlaughteringStatistic()
            Get
                Return Me.slaughteringStatisticField
            End Get
            Set
                Me.slaughteringStatisticField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServicess/SlaughteringStatist" &  _
        "icsOverviewExport")>  _
    Public Class SlaughteringStatisticsOverviewExportSlaughteringDaySlaughteringStatistic
        
        Private aNTP_CDEField As String
        
        Private sLCH_CDEField As String
        
        Private bEG_TMEField As Date
        
        Private bEG_TMEFieldSpecified As Boolean
        
        Private eND_TMEField As Date
        
        Private eND_TMEFieldSpecified As Boolean
        
        Private bRK_MNUField As Decimal
        
        Private bRK_MNUFieldSpecified As Boolean
        
        Private aNM_CNTField As Decimal
        
        Private aNM_CNTFieldSpecified As Boolean
        
        Private aNM_WGHField As Decimal
        
        Private aNM_WGHFieldSpecified As Boolean
        
        Private uID_CNTField As Decimal
        
        Private uID_CNTFieldSpecified As Boolean
        
        Private slaughteringStatisticDetailField() As SlaughteringStatisticsOverviewExportSlaughteringDaySlaughteringStatisticSlaughteringStatisticDetail
        
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        Public Property SLCH_CDE() As String
            Get
                Return Me.sLCH_CDEField
            End Get
            Set
                Me.sLCH_CDEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property BEG_TME() As Date
            Get
                Return Me.bEG_TMEField
            End Get
            Set
                Me.bEG_TMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BEG_TMESpecified() As Boolean
            Get
                Return Me.bEG_TMEFieldSpecified
            End Get
            Set
                Me.bEG_TMEFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property END_TME() As Date
            Get
                Return Me.eND_TMEField
            End Get
            Set
                Me.eND_TMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property END_TMESpecified() As Boolean
            Get
                Return Me.eND_TMEFieldSpecified
            End Get
            Set
                Me.eND_TMEFieldSpecified = value
            End Set
        End Property
        
        Public Property BRK_MNU() As Decimal
            Get
                Return Me.bRK_MNUField
            End Get
            Set
                Me.bRK_MNUField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BRK_MNUSpecified() As Boolean
            Get
                Return Me.bRK_MNUFieldSpecified
            End Get
            Set
                Me.bRK_MNUFieldSpecified = value
            End Set
        End Property
        
        Public Property ANM_CNT() As Decimal
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_CNTSpecified() As Boolean
            Get
                Return Me.aNM_CNTFieldSpecified
            End Get
            Set
                Me.aNM_CNTFieldSpecified = value
            End Set
        End Property
        
        Public Property ANM_WGH() As Decimal
            Get
                Return Me.aNM_WGHField
            End Get
            Set
                Me.aNM_WGHField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_WGHSpecified() As Boolean
            Get
                Return Me.aNM_WGHFieldSpecified
            End Get
            Set
                Me.aNM_WGHFieldSpecified = value
            End Set
        End Property
        
        Public Property UID_CNT() As Decimal
            Get
                Return Me.uID_CNTField
            End Get
            Set
                Me.uID_CNTField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UID_CNTSpecified() As Boolean
            Get
                Return Me.uID_CNTFieldSpecified
            End Get
            Set
                Me.uID_CNTFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SlaughteringStatisticDetail")>  _
        Public Property SlaughteringStatisticDetail() As SlaughteringStatisticsOverviewExportSlaughteringDaySlaughteringStatisticSlaughteringStatisticDetail()
            Get
                Return Me.slaughteringStatisticDetailField
            End Get
            Set
                Me.slaughteringStatisticDetailField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServicess/SlaughteringStatist" &  _
        "icsOverviewExport")>  _
    Public Class SlaughteringStatisticsOverviewExportSlaughteringDaySlaughteringStatisticSlaughteringStatisticDetail
        
        Private sSD1_CDEField As String
        
        Private sSD2_CDEField As String
        
        Private aNM_CNTField As Decimal
        
        Private aNM_WGHField As Decimal
        
        Private aNM_WGHFieldSpecified As Boolean
        
        Public Property SSD1_CDE() As String
            Get
                Return Me.sSD1_CDEField
            End Get
            Set
                Me.sSD1_CDEField = value
            End Set
        End Property
        
        Public Property SSD2_CDE() As String
            Get
                Return Me.sSD2_CDEField
            End Get
            Set
                Me.sSD2_CDEField = value
            End Set
        End Property
        
        Public Property ANM_CNT() As Decimal
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = value
            End Set
        End Property
        
        Public Property ANM_WGH() As Decimal
            Get
                Return Me.aNM_WGHField
            End Get
            Set
                Me.aNM_WGHField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_WGHSpecified() As Boolean
            Get
                Return Me.aNM_WGHFieldSpecified
            End Get
            Set
                Me.aNM_WGHFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
