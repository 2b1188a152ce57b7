' Models a change notification overview document for XML serialization. A container class holds a
' repeated list of notification items plus four string attributes, and each item class carries one
' notification's codes, dates and old and new values. Reading the XML fills the container, which
' then hands out the item array; writing goes the other way, starting from a populated container.
' Properties only store and return their backing fields, so any validation must happen in the
' caller. Value-type members use companion Specified flags to control whether they are emitted.
Option Strict On
Option Explicit On

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Container for the notification list. The Namespace given here is the one its child elements
    ''' are read and written in, and it matches the one declared on
    ''' ChangeNotificationOverviewExportChangeNotification.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationOverviewExportSchema")>  _
    Public Class ChangeNotificationOverviewExport
        
        ''' <summary>
        ''' Starts as Nothing until it is assigned or filled by the serializer, so consumers need a
        ''' Nothing check before looping over it.
        ''' </summary>
        Private changeNotificationField() As ChangeNotificationOverviewExportChangeNotification
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' A named XmlElement turns the array into repeated ChangeNotification elements directly
        ''' under the container, with no wrapping list element. Three items produce three sibling
        ''' elements, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ChangeNotification")>  _
        Public Property ChangeNotification() As ChangeNotificationOverviewExportChangeNotification()
            Get
                Return Me.changeNotificationField
            End Get
            Set
                Me.changeNotificationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute of the container element rather than as a child element. A
        ''' Nothing value leaves the attribute out.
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
        
        ''' <summary>
        ''' ReturnCode and ReturnMessage follow the same attribute mapping as User and
        ''' SecurityToken. These classes only carry the values and never set or read them.
        ''' </summary>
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
    ''' One notification entry. Only NOTF_ID and OCR_DTE are value types, and both need their
    ''' Specified flag set to be written. The string members are written whenever they are not
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationOverviewExportSchema")>  _
    Public Class ChangeNotificationOverviewExportChangeNotification
        
        Private nOTF_IDField As Long
        
        Private nOTF_IDFieldSpecified As Boolean
        
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        Private nOST_CDEField As String
        
        Private oCR_DTEField As Date
        
        Private oCR_DTEFieldSpecified As Boolean
        
        Private rEF_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private zIPField As String
        
        Private nORS_CDEField As String
        
        Private pATY_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private aNML_CDEField As String
        
        Private aTRB_CDEField As String
        
        Private vAL_OLDField As String
        
        Private vAL_NEWField As String
        
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore hides this flag from the XML, and the serializer links it to NOTF_ID by name.
        ''' While the flag is False, a NOTF_ID of 0 or any other value is omitted on writing. After
        ''' reading, True means the element was present, which is the only way to tell a real 0 from
        ''' an absent id.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NOTF_IDSpecified() As Boolean
            Get
                Return Me.nOTF_IDFieldSpecified
            End Get
            Set
                Me.nOTF_IDFieldSpecified = value
            End Set
        End Property
        
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        Public Property NOST_CDE() As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set
                Me.nOST_CDEField = value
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
        
        ''' <summary>
        ''' Same presence flag for OCR_DTE. Without it, the default Date value cannot be told apart
        ''' from a date that was actually sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OCR_DTESpecified() As Boolean
            Get
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set
                Me.oCR_DTEFieldSpecified = value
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
        
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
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
        
        Public Property NORS_CDE() As String
            Get
                Return Me.nORS_CDEField
            End Get
            Set
                Me.nORS_CDEField = value
            End Set
        End Property
        
        Public Property PATY_CDE() As String
            Get
                Return Me.pATY_CDEField
            End Get
            Set
                Me.pATY_CDEField = value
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
        
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        Public Property ANML_CDE() As String
            Get
                Return Me.aNML_CDEField
            End Get
            Set
                Me.aNML_CDEField = value
            End Set
        End Property
        
        Public Property ATRB_CDE() As String
            Get
                Return Me.aTRB_CDEField
            End Get
            Set
                Me.aTRB_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' VAL_OLD and VAL_NEW are plain strings, so any parsing into typed values is left to the
        ''' caller. Both are omitted on writing when Nothing.
        ''' </summary>
        Public Property VAL_OLD() As String
            Get
                Return Me.vAL_OLDField
            End Get
            Set
                Me.vAL_OLDField = value
            End Set
        End Property
        
        Public Property VAL_NEW() As String
            Get
                Return Me.vAL_NEWField
            End Get
            Set
                Me.vAL_NEWField = value
            End Set
        End Property
    End Class
End Namespace
