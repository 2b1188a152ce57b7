' Defines the XmlSerializer-shaped payload for importing slaughter detail info in three nested
' levels. The SlaughterDetailInfoImport request holds caller context attributes and repeated
' SlaughterFile elements; each file holds a REF_NBR_FILE and repeated SlaughterDetailInfo
' elements; each of those holds the detail values. Data flows from the caller filling these
' objects to the serializer writing them in declaration order, and nothing here validates or
' computes. Two decimals are optional through Specified flags, while the Long WGH_KG and the
' SLG_DTE date have no flag and are always written.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterDetailInfoImportSc" &
                                                            "hema")> _
    Public Class SlaughterDetailInfoImport

        ''' <summary>
        ''' Serialized as repeated SlaughterFile elements directly under the request; Nothing writes
        ''' no files at all.
        ''' </summary>
        Private slaughterFileField() As SlaughterDetailInfoImportSlaughterFile

        ''' <summary>
        ''' This field and the next four strings become attributes of the request element and are
        ''' left out of the XML while Nothing.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterFile")>
        Public Property SlaughterFile() As SlaughterDetailInfoImportSlaughterFile()
            Get
                Return Me.slaughterFileField
            End Get
            Set
                Me.slaughterFileField = Value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterDetailInfoImportSc" &
                                                                  "hema")> _
    Public Class SlaughterDetailInfoImportSlaughterFile

        ''' <summary>
        ''' Written before the SlaughterDetailInfo elements of the same file because it is declared
        ''' first; omitted when Nothing.
        ''' </summary>
        Private rEF_NBR_FILEField As String

        ''' <summary>
        ''' This is the second level of repetition: each SlaughterFile carries its own unwrapped
        ''' SlaughterDetailInfo elements, so one request can contain many files, each with many
        ''' detail entries.
        ''' </summary>
        Private slaughterDetailInfoField() As SlaughterDetailInfoImportSlaughterFileSlaughterDetailInfo

        '''<remarks/>
        Public Property REF_NBR_FILE() As String
            Get
                Return Me.rEF_NBR_FILEField
            End Get
            Set
                Me.rEF_NBR_FILEField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterDetailInfo")>
        Public Property SlaughterDetailInfo() As SlaughterDetailInfoImportSlaughterFileSlaughterDetailInfo()
            Get
                Return Me.slaughterDetailInfoField
            End Get
            Set
                Me.slaughterDetailInfoField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterDetailInfoImportSc" &
                                                                  "hema")> _
    Public Class SlaughterDetailInfoImportSlaughterFileSlaughterDetailInfo

        ''' <summary>
        ''' A Long with no Specified partner, so the element is always written and an unset weight
        ''' goes out as 0 rather than being omitted. SlaughterInfoImportSlaughterInfo types the
        ''' element of the same name as Decimal.
        ''' </summary>
        Private wGH_KGField As Long

        Private sLKD_CDEField As String

        ''' <summary>
        ''' SLG_DTE also has no Specified flag and cannot be Nothing, so it is always sent; if never
        ''' assigned, it carries DateTime.MinValue.
        ''' </summary>
        Private sLG_DTEField As Date

        Private cLAField As String

        Private mKT_NBRField As String

        ''' <summary>
        ''' Optional despite being a value type: pRCFieldSpecified decides whether PRC is written.
        ''' Example: PRC = 12.5 with PRCSpecified False sends no PRC element; setting the flag True
        ''' sends 12.5.
        ''' </summary>
        Private pRCField As Decimal

        ''' <summary>
        ''' XmlIgnore hides this flag from the XML; XmlSerializer links it to PRC by name and sets
        ''' it True when reading XML that contains PRC.
        ''' </summary>
        Private pRCFieldSpecified As Boolean

        Private rEF_NBR_LOTField As String

        ''' <summary>
        ''' LMR uses the same gate as PRC through lMRFieldSpecified, so the two decimals are sent
        ''' independently of each other.
        ''' </summary>
        Private lMRField As Decimal

        Private lMRFieldSpecified As Boolean

        ''' <summary>
        ''' Declared last, so REF_NBR is the last child of each SlaughterDetailInfo element; omitted
        ''' when Nothing.
        ''' </summary>
        Private rEF_NBRField As String

        '''<remarks/>
        Public Property WGH_KG() As Long
            Get
                ' Returns 0 on a fresh instance; because the element is always written, that 0
                ' reaches the service unless a weight is assigned.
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
                ' Setting PRC alone leaves PRCSpecified False, so the value is dropped unless the
                ' flag is set too.
                Me.pRCField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PRCSpecified() As Boolean
            Get
                Return Me.pRCFieldSpecified
            End Get
            Set
                Me.pRCFieldSpecified = Value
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
        Public Property LMR() As Decimal
            Get
                Return Me.lMRField
            End Get
            Set
                ' As with PRC, assigning LMR does not mark it as specified.
                Me.lMRField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LMRSpecified() As Boolean
            Get
                Return Me.lMRFieldSpecified
            End Get
            Set
                Me.lMRFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = Value
            End Set
        End Property

    End Class


End Namespace
