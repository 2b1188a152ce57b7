' XmlSerializer mappings for a StatusUpdateNotificationImport message. The root has
' caller-identity attributes and repeated StatusUpdateNotification elements, and each notification
' is a flat record with a numeric id and text fields. The two types split their namespace literal
' at different points, but both halves join at compile time into the same string, and any edit has
' to keep producing exactly that value. The id is the only value-type field in a notification, and
' its own Specified flag decides whether it is written.
Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/StatusUpdateNotificationImportSche"& _
        "ma")>  _
    Public Class StatusUpdateNotificationImport
        
        ''' <summary>
        ''' Written as one StatusUpdateNotification element per item, with no wrapper. Nothing or an
        ''' empty array leaves the root with attributes only.
        ''' </summary>
        Private statusUpdateNotificationField() As StatusUpdateNotificationImportStatusUpdateNotification
        
        ''' <summary>
        ''' The identity strings from here on are root attributes. A Nothing value omits the
        ''' attribute, and a missing attribute leaves the field Nothing after reading.
        ''' </summary>
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StatusUpdateNotification")>  _
        Public Property StatusUpdateNotification() As StatusUpdateNotificationImportStatusUpdateNotification()
            Get
                Return Me.statusUpdateNotificationField
            End Get
            Set
                Me.statusUpdateNotificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/StatusUpdateNotificationImportSchem"& _
        "a")>  _
    Public Class StatusUpdateNotificationImportStatusUpdateNotification
        
        ''' <summary>
        ''' NOTF_ID is a Long, so values up to 9223372036854775807 fit. Incoming text that is not a
        ''' whole number, or is too large, makes deserialization throw instead of being stored.
        ''' </summary>
        Private nOTF_IDField As Long
        
        ''' <summary>
        ''' NOTF_ID is written only when this is True. A notification with NOTF_ID set to 42 but
        ''' this flag False sends no id at all.
        ''' </summary>
        Private nOTF_IDFieldSpecified As Boolean
        
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' WF_ACT and NOTF_CMT are free text, written after REF_NBR in declaration order and
        ''' omitted when Nothing.
        ''' </summary>
        Private wF_ACTField As String
        
        Private nOTF_CMTField As String
        
        '''<remarks/>
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NOTF_IDSpecified() As Boolean
            Get
                Return Me.nOTF_IDFieldSpecified
            End Get
            Set
                Me.nOTF_IDFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WF_ACT() As String
            Get
                Return Me.wF_ACTField
            End Get
            Set
                Me.wF_ACTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOTF_CMT() As String
            Get
                Return Me.nOTF_CMTField
            End Get
            Set
                Me.nOTF_CMTField = value
            End Set
        End Property
    End Class
    
End Namespace
