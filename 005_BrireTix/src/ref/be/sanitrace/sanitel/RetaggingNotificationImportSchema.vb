' XmlSerializer mappings for a RetaggingNotificationImport message. The root has caller-identity
' attributes and repeated RetaggingNotification elements, and each notification carries repeated
' Party and RetaggingLine children. Within a notification the scalar fields are written first,
' then all Party elements, then all RetaggingLine elements, following declaration order. Every
' type here is a property bag without logic, and all four use the same namespace, written as two
' string literals joined with the concatenation operator into one constant. Optional value-type
' fields rely on companion Specified flags, except RCV_DTE, which is always written.
Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationImportS"& _
        "chema")>  _
    Public Class RetaggingNotificationImport

        ''' <summary>
        ''' One RetaggingNotification element per item, with no wrapper element. An empty or Nothing
        ''' array yields a root element that carries only its attributes.
        ''' </summary>
        Private retaggingNotificationField() As RetaggingNotificationImportRetaggingNotification

        ''' <summary>
        ''' The five identity strings from here on are written as attributes of the root element.
        ''' Each one is omitted when it is Nothing, and each is left Nothing when incoming XML lacks
        ''' the attribute.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RetaggingNotification")>
        Public Property RetaggingNotification() As RetaggingNotificationImportRetaggingNotification()
            Get
                Return Me.retaggingNotificationField
            End Get
            Set
                Me.retaggingNotificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationImportS"& _
        "chema")>  _
    Public Class RetaggingNotificationImportRetaggingNotification

        ''' <summary>
        ''' Untagged properties in this type become child elements named after the property, in the
        ''' shared namespace, written in the order they are declared.
        ''' </summary>
        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        ''' <summary>
        ''' OCR_DTE is written only when oCR_DTEFieldSpecified is True. When reading, that flag
        ''' becomes True only if the element was present.
        ''' </summary>
        Private oCR_DTEField As Date

        Private oCR_DTEFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike OCR_DTE, RCV_DTE has no Specified companion, so it is always written. A
        ''' notification built without setting it sends the default Date value instead of leaving
        ''' the element out.
        ''' </summary>
        Private rCV_DTEField As Date

        Private rEF_NBRField As String

        Private dOC_NBRField As String

        Private aNTP_CDEField As String

        Private fCLT_CDEField As String

        Private sNUN_CDEField As String

        Private cMNField As String

        ''' <summary>
        ''' Party elements all come before any RetaggingLine element in the output because
        ''' partyField is declared first. Each array is written without a wrapper, one element per
        ''' item.
        ''' </summary>
        Private partyField() As RetaggingNotificationImportRetaggingNotificationParty

        ''' <summary>
        ''' Holds the notification's RetaggingLine children. Nothing and an empty array both produce
        ''' no RetaggingLine elements, so a caller must fill this array for any line to be sent.
        ''' </summary>
        Private retaggingLineField() As RetaggingNotificationImportRetaggingNotificationRetaggingLine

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
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OCR_DTESpecified() As Boolean
            Get
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set
                Me.oCR_DTEFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                Me.rCV_DTEField = value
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
        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CMN() As String
            Get
                Return Me.cMNField
            End Get
            Set
                Me.cMNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Party")>
        Public Property Party() As RetaggingNotificationImportRetaggingNotificationParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RetaggingLine")>
        Public Property RetaggingLine() As RetaggingNotificationImportRetaggingNotificationRetaggingLine()
            Get
                Return Me.retaggingLineField
            End Get
            Set
                Me.retaggingLineField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationImportS"& _
        "chema")>  _
    Public Class RetaggingNotificationImportRetaggingNotificationParty

        ''' <summary>
        ''' A Party is two optional strings, NPTP_CDE followed by CDE. A Party object whose two
        ''' fields are both Nothing still serializes as an empty Party element, because the object
        ''' itself is present in the array.
        ''' </summary>
        Private nPTP_CDEField As String

        Private cDEField As String

        '''<remarks/>
        Public Property NPTP_CDE() As String
            Get
                Return Me.nPTP_CDEField
            End Get
            Set
                Me.nPTP_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationImportS"& _
        "chema")>  _
    Public Class RetaggingNotificationImportRetaggingNotificationRetaggingLine

        ''' <summary>
        ''' These codes are passed through as text, so any leading zeros or padding are kept exactly
        ''' as assigned.
        ''' </summary>
        Private oRIM_CDEField As String

        Private aNML_CDEField As String

        Private mRK_VRS_NBRField As String

        ''' <summary>
        ''' TWO_MRK_FLG is a real Boolean and is written as the XML boolean text true or false. When
        ''' reading, 1 and 0 are accepted as well.
        ''' </summary>
        Private tWO_MRK_FLGField As Boolean

        ''' <summary>
        ''' Set this True together with TWO_MRK_FLG to send the flag. Left False, no TWO_MRK_FLG
        ''' element is written, so after deserialization a False flag and a missing element can only
        ''' be told apart by checking this companion.
        ''' </summary>
        Private tWO_MRK_FLGFieldSpecified As Boolean

        '''<remarks/>
        Public Property ORIM_CDE() As String
            Get
                Return Me.oRIM_CDEField
            End Get
            Set
                Me.oRIM_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ANML_CDE() As String
            Get
                Return Me.aNML_CDEField
            End Get
            Set
                Me.aNML_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property MRK_VRS_NBR() As String
            Get
                Return Me.mRK_VRS_NBRField
            End Get
            Set
                Me.mRK_VRS_NBRField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TWO_MRK_FLG() As Boolean
            Get
                Return Me.tWO_MRK_FLGField
            End Get
            Set
                Me.tWO_MRK_FLGField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TWO_MRK_FLGSpecified() As Boolean
            Get
                Return Me.tWO_MRK_FLGFieldSpecified
            End Get
            Set
                Me.tWO_MRK_FLGFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
