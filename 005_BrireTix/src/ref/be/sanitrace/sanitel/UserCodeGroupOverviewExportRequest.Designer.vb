Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/UserCodeGroupOverviewExportRequest" &  _
        "Schema")>  _
    Public Class UserCodeGroupOverviewExportRequest
        
        Private userCodeGroupField() As UserCodeGroupOverviewExportRequestUserCodeGroup
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private userLanguageField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("UserCodeGroup")>  _
        Public Property UserCodeGroup() As UserCodeGroupOverviewExportRequestUserCodeGroup()
            Get
                Return Me.userCodeGroupField
            End Get
            Set
                Me.userCodeGroupField = value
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
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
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
        Public Property ResultIndex() As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set
                Me.resultIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultIndexSpecified() As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/UserCodeGroupOverviewE" &  _
        "xportRequestSchema")>  _
    Public Class UserCodeGroupOverviewExportRequestUserCodeGroup
        
        Private codeField As String
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
    End Class
    
End Namespace
