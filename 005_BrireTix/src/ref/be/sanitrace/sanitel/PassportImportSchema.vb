' XmlSerializer mappings for an AnimalPassportImport message, nested three levels deep. The root
' carries the caller's identity as attributes and a repeated AnimalPassport list, and each
' passport carries its own repeated Animal list. On serialization data flows top-down, from root
' to passports to animals; deserialization rebuilds the same object graph from the XML. No type
' holds logic, so element names, attributes, the namespace and the two Specified flags on the
' passport dates fully determine the XML shape. All three types use one namespace string, which
' must match exactly what the receiving service expects.
Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PassportImport")>  _
    Public Class AnimalPassportImport

        ''' <summary>
        ''' Written as one AnimalPassport element per array item, directly under the root with no
        ''' wrapper, so three items give three sibling AnimalPassport elements. Callers reading a
        ''' deserialized message should check this array for Nothing before looping over it.
        ''' </summary>
        Private animalPassportField() As AnimalPassportImportAnimalPassport

        ''' <summary>
        ''' This and the next four string fields map to attributes of the root element, not child
        ''' elements. Any left as Nothing are simply not written.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AnimalPassport")>
        Public Property AnimalPassport() As AnimalPassportImportAnimalPassport()
            Get
                ' Returns the live array reference, not a snapshot, so edits to the returned items
                ' change this object.
                Return Me.animalPassportField
            End Get
            Set
                Me.animalPassportField = value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PassportImport")>  _
    Public Class AnimalPassportImportAnimalPassport

        ''' <summary>
        ''' Properties without an attribute become child elements named after the property in this
        ''' namespace and are emitted in declaration order. The Animal elements therefore come after
        ''' ORIG_CDE in each passport.
        ''' </summary>
        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        ''' <summary>
        ''' OCR_DTE and RCV_DTE each pair with their own Specified flag. A date element is written
        ''' only when its flag is True, so assigning the date alone produces no element.
        ''' </summary>
        Private oCR_DTEField As Date

        ''' <summary>
        ''' Deserialization sets this True only if an OCR_DTE element was read. When it is False,
        ''' OCR_DTE still holds the default Date and should not be treated as a received value.
        ''' </summary>
        Private oCR_DTEFieldSpecified As Boolean

        Private rCV_DTEField As Date

        ''' <summary>
        ''' This flag is independent of oCR_DTEFieldSpecified: a passport can carry RCV_DTE without
        ''' OCR_DTE or the reverse, and each flag has to be set on its own.
        ''' </summary>
        Private rCV_DTEFieldSpecified As Boolean

        Private rEF_NBRField As String

        Private dOC_NBRField As String

        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        Private oRIG_CDEField As String

        ''' <summary>
        ''' Repeated Animal children inside each AnimalPassport. Like the root's array it has no
        ''' wrapper element, and the Animal type's REF_NBR is a separate field from the passport's
        ''' own REF_NBR.
        ''' </summary>
        Private animalField() As AnimalPassportImportAnimalPassportAnimal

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
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RCV_DTESpecified() As Boolean
            Get
                Return Me.rCV_DTEFieldSpecified
            End Get
            Set
                Me.rCV_DTEFieldSpecified = value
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
        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set
                Me.aNSB_CDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ORIG_CDE() As String
            Get
                Return Me.oRIG_CDEField
            End Get
            Set
                Me.oRIG_CDEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalPassportImportAnimalPassportAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PassportImport")>  _
    Public Class AnimalPassportImportAnimalPassportAnimal

        ''' <summary>
        ''' Each Animal is a flat set of strings with no Specified flags, so every property that is
        ''' not Nothing is written and every one that is Nothing is omitted.
        ''' </summary>
        Private rEF_NBRField As String

        Private pPT_VRS_NBRField As String

        Private aNPP_BVD_LBLField As String

        Private aNPP_BVD_VALField As String

        ''' <summary>
        ''' ANPP_BVD_NEG_FLG is declared as String, not Boolean, so the serializer writes and reads
        ''' whatever text it holds without turning it into true or false.
        ''' </summary>
        Private aNPP_BVD_NEG_FLGField As String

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
        Public Property PPT_VRS_NBR() As String
            Get
                Return Me.pPT_VRS_NBRField
            End Get
            Set
                Me.pPT_VRS_NBRField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ANPP_BVD_LBL() As String
            Get
                Return Me.aNPP_BVD_LBLField
            End Get
            Set
                Me.aNPP_BVD_LBLField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ANPP_BVD_VAL() As String
            Get
                Return Me.aNPP_BVD_VALField
            End Get
            Set
                Me.aNPP_BVD_VALField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ANPP_BVD_NEG_FLG() As String
            Get
                Return Me.aNPP_BVD_NEG_FLGField
            End Get
            Set
                Me.aNPP_BVD_NEG_FLGField = value
            End Set
        End Property
    End Class

End Namespace
