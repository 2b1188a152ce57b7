' Defines the XmlSerializer-shaped payload for importing slaughter info. SlaughterInfoImport
' carries caller context attributes and repeated SlaughterInfo elements. Each
' SlaughterInfoImportSlaughterInfo holds string codes, Decimal and Date values plus repeated
' Observations elements, and each observation holds its own codes, count, date and CMN text. Every
' value-type member except OCR_DTE has no Specified flag and is therefore always written. The
' serializer writes the objects in declaration order and makes no checks of its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterInfoToBeImport" &
                                                            "ed")> _
    Public Class SlaughterInfoImport

        ''' <summary>
        ''' Each item is written as a SlaughterInfo element directly under the request, without a
        ''' wrapping list; Nothing sends none.
        ''' </summary>
        Private slaughterInfoField() As SlaughterInfoImportSlaughterInfo

        ''' <summary>
        ''' This field and the next four strings map to attributes of the request element and drop
        ''' out of the XML while Nothing.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterInfo")>
        Public Property SlaughterInfo() As SlaughterInfoImportSlaughterInfo()
            Get
                Return Me.slaughterInfoField
            End Get
            Set
                Me.slaughterInfoField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterInfoToBeImport" &
                                                                  "ed")> _
    Public Class SlaughterInfoImportSlaughterInfo

        ''' <summary>
        ''' REF_NBR, REF_NBR_LOT, FCL_REF_NBR and ANM_REF_NBR are optional string elements written
        ''' in this order; Nothing omits one, and an empty string writes it empty.
        ''' </summary>
        Private rEF_NBRField As String

        Private rEF_NBR_LOTField As String

        Private fCL_REF_NBRField As String

        Private aNM_REF_NBRField As String

        ''' <summary>
        ''' A Decimal with no Specified flag, so ANM_CNT is always written, as 0 when never set. The
        ''' observation's ANM_CNT below is an Integer, so a fractional value such as 2.5 fits here
        ''' but not there.
        ''' </summary>
        Private aNM_CNTField As Decimal

        ''' <summary>
        ''' Always written, like ANM_CNT. It is typed Decimal here, whereas
        ''' SlaughterDetailInfoImportSlaughterFileSlaughterDetailInfo uses Long for the element of
        ''' the same name, so 250.5 can be represented only in this class.
        ''' </summary>
        Private wGH_KGField As Decimal

        Private sLKD_CDEField As String

        ''' <summary>
        ''' A plain Date with no flag: it is always sent, and DateTime.MinValue goes out if the
        ''' caller never assigns it.
        ''' </summary>
        Private sLG_DTEField As Date

        Private cLAField As String

        Private mKT_NBRField As String

        ''' <summary>
        ''' There is no PRCSpecified here, unlike the detail-info class, so PRC cannot be left out;
        ''' an entry with PRC unset is sent as 0.
        ''' </summary>
        Private pRCField As Decimal

        ''' <summary>
        ''' Written as repeated Observations elements after PRC, each a
        ''' SlaughterInfoImportSlaughterInfoObservations; Nothing writes none.
        ''' </summary>
        Private observationsField() As SlaughterInfoImportSlaughterInfoObservations

        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property REF_NBR_LOT() As String
            Get
                Return Me.rEF_NBR_LOTField
            End Get
            Set
                Me.rEF_NBR_LOTField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property FCL_REF_NBR() As String
            Get
                Return Me.fCL_REF_NBRField
            End Get
            Set
                Me.fCL_REF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANM_REF_NBR() As String
            Get
                Return Me.aNM_REF_NBRField
            End Get
            Set
                Me.aNM_REF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANM_CNT() As Decimal
            Get
                ' Returns 0 on a fresh instance, and that is also what gets serialized, since
                ' nothing marks ANM_CNT as unset.
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property WGH_KG() As Decimal
            Get
                Return Me.wGH_KGField
            End Get
            Set
                Me.wGH_KGField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property SLKD_CDE() As String
            Get
                Return Me.sLKD_CDEField
            End Get
            Set
                Me.sLKD_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property SLG_DTE() As Date
            Get
                Return Me.sLG_DTEField
            End Get
            Set
                Me.sLG_DTEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property CLA() As String
            Get
                Return Me.cLAField
            End Get
            Set
                Me.cLAField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property MKT_NBR() As String
            Get
                Return Me.mKT_NBRField
            End Get
            Set
                Me.mKT_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property PRC() As Decimal
            Get
                Return Me.pRCField
            End Get
            Set
                ' Any Decimal is stored as is; nothing here rejects negatives or limits scale
                ' before serialization.
                Me.pRCField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Observations")> _
        Public Property Observations() As SlaughterInfoImportSlaughterInfoObservations()
            Get
                ' Returns the array held by this entry, so observations edited through it change
                ' what is serialized.
                Return Me.observationsField
            End Get
            Set
                Me.observationsField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterInfoToBeImport" &
                                                                  "ed")> _
    Public Class SlaughterInfoImportSlaughterInfoObservations

        ''' <summary>
        ''' FUNC_CDE and ISOB_CDE are optional strings written first in each Observations element.
        ''' </summary>
        Private fUNC_CDEField As String

        Private iSOB_CDEField As String

        ''' <summary>
        ''' An Integer with no Specified partner, so each observation always carries ANM_CNT, as 0
        ''' if unset.
        ''' </summary>
        Private aNM_CNTField As Integer

        ''' <summary>
        ''' The only value-type member in this file whose presence can be switched: it is written
        ''' only when oCR_DTEFieldSpecified is True.
        ''' </summary>
        Private oCR_DTEField As Date

        ''' <summary>
        ''' Example: OCR_DTE assigned while this flag is False sends no OCR_DTE. XmlSerializer sets
        ''' the flag True when reading XML that contains OCR_DTE, so check it before using the date.
        ''' </summary>
        Private oCR_DTEFieldSpecified As Boolean

        ''' <summary>
        ''' Declared last, so CMN closes each Observations element; omitted when Nothing.
        ''' </summary>
        Private cMNField As String

        '''<remarks/>
        Public Property FUNC_CDE() As String
            Get
                Return Me.fUNC_CDEField
            End Get
            Set
                Me.fUNC_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ISOB_CDE() As String
            Get
                Return Me.iSOB_CDEField
            End Get
            Set
                Me.iSOB_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANM_CNT() As Integer
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                ' Setting OCR_DTE does not set OCR_DTESpecified; both are needed for the date to
                ' be sent.
                Me.oCR_DTEField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OCR_DTESpecified() As Boolean
            Get
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set
                Me.oCR_DTEFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property CMN() As String
            Get
                Return Me.cMNField
            End Get
            Set
                Me.cMNField = Value
            End Set
        End Property

    End Class


End Namespace
