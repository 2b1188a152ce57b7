' XmlSerializer mappings for a TreatmentNotificationImport message. The root has caller-identity
' attributes and repeated TreatmentNotification elements. Each notification holds scalar fields
' followed by repeated Party, Facility and TreatmentDetail children. Nothing calls these classes
' except the serializer, which walks the root, then the notifications, then their child arrays, in
' declaration order. Of the three dates in a notification only OCR_DTE has a Specified flag, so
' the other two are always written.
Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/TreatmentNotificationImportSch"& _
        "ema")>  _
    Public Class TreatmentNotificationImport

        ''' <summary>
        ''' One TreatmentNotification element per item, directly under the root with no wrapper.
        ''' Nothing and an empty array both produce no notification elements.
        ''' </summary>
        Private treatmentNotificationField() As TreatmentNotificationImportTreatmentNotification

        ''' <summary>
        ''' This and the following identity strings are root attributes rather than elements, and
        ''' each is left out when Nothing.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TreatmentNotification")>
        Public Property TreatmentNotification() As TreatmentNotificationImportTreatmentNotification()
            Get
                Return Me.treatmentNotificationField
            End Get
            Set
                Me.treatmentNotificationField = value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/TreatmentNotificationImportSch"& _
        "ema")>  _
    Public Class TreatmentNotificationImportTreatmentNotification

        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        ''' <summary>
        ''' OCR_DTE is written only when oCR_DTEFieldSpecified is True, and reading sets that flag
        ''' only when the element was present.
        ''' </summary>
        Private oCR_DTEField As Date

        Private oCR_DTEFieldSpecified As Boolean

        ''' <summary>
        ''' OCR_DTE_END has no Specified flag, so it is always written. If OCR_DTE is suppressed
        ''' while OCR_DTE_END keeps its default, the message carries an OCR_DTE_END of the minimum
        ''' Date value and no OCR_DTE.
        ''' </summary>
        Private oCR_DTE_ENDField As Date

        ''' <summary>
        ''' RCV_DTE is likewise always written, so it should be assigned before serializing or the
        ''' default Date goes out.
        ''' </summary>
        Private rCV_DTEField As Date

        Private rEF_NBRField As String

        Private dOC_NBRField As String

        Private aNTP_CDEField As String

        ''' <summary>
        ''' CMN is the last scalar field, so its element comes right before the first Party element.
        ''' </summary>
        Private cMNField As String

        ''' <summary>
        ''' The three child arrays are written in this order: all Party elements, then all Facility
        ''' elements, then all TreatmentDetail elements, each without a wrapper element.
        ''' </summary>
        Private partyField() As TreatmentNotificationImportTreatmentNotificationParty

        Private facilityField() As TreatmentNotificationImportTreatmentNotificationFacility

        ''' <summary>
        ''' Like the other two child arrays, this one is written as sibling TreatmentDetail
        ''' elements, one per item. Callers should check for Nothing before looping over a
        ''' deserialized value.
        ''' </summary>
        Private treatmentDetailField() As TreatmentNotificationImportTreatmentNotificationTreatmentDetail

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
        Public Property OCR_DTE_END() As Date
            Get
                Return Me.oCR_DTE_ENDField
            End Get
            Set
                Me.oCR_DTE_ENDField = value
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
        Public Property Party() As TreatmentNotificationImportTreatmentNotificationParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Facility")>
        Public Property Facility() As TreatmentNotificationImportTreatmentNotificationFacility()
            Get
                Return Me.facilityField
            End Get
            Set
                Me.facilityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TreatmentDetail")>
        Public Property TreatmentDetail() As TreatmentNotificationImportTreatmentNotificationTreatmentDetail()
            Get
                Return Me.treatmentDetailField
            End Get
            Set
                Me.treatmentDetailField = value
            End Set
        End Property
    End Class

End Namespace
