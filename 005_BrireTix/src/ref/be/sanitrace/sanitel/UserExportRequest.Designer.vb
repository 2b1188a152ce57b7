Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/UserExportRequestSchema")>  _
    Public Class UserExportRequest
        
        Private requestUserField() As UserExportRequestRequestUser
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private resultIndexField As Integer
        
        Private resultIndexFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("RequestUser")>  _
        Public Property RequestUser() As UserExportRequestRequestUser()
            Get
                Return Me.requestUserField
            End Get
            Set
                Me.requestUserField = value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/UserExportRequestSchema")>  _
    Public Class UserExportRequestRequestUser
        
        Private userNameField As String
        
        Private passwordField As String
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
End Namespace
