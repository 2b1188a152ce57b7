Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' Request root for a street import, bound to the namespace given here. User, SecurityToken,
    ''' OnBehalfRole, OnBehalfEntity and UserLanguage are attributes of this element. Each is left
    ''' out when Nothing and written with an empty value when set to an empty string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/StreetImportSchema")>
    Public Class StreetImport

        ''' <summary>
        ''' Each item is written as its own Street element with no wrapper. A Nothing or empty array
        ''' sends an import that contains no streets.
        ''' </summary>
        Private streetField() As StreetImportStreet

        ''' <summary>
        ''' No constructor is declared, so XmlSerializer creates instances through the implicit
        ''' public parameterless one. Every field starts as Nothing, and a fresh StreetImport
        ''' therefore serializes as a bare root element with no attributes and no streets.
        ''' </summary>
        Private userField As String

        ''' <summary>
        ''' Held as plain text and written verbatim as an attribute value. Apart from the standard
        ''' XML escaping of characters such as quotes and ampersands, the class applies no encoding
        ''' or transformation.
        ''' </summary>
        Private securityTokenField As String

        ''' <summary>
        ''' OnBehalfRole and OnBehalfEntity are independent here. Nothing requires both to be set
        ''' together, so either one can be sent alone or both can be left out.
        ''' </summary>
        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        ''' <summary>
        ''' Stands apart from each street's LNGE_CDE. This class neither copies one into the other
        ''' nor checks that they agree.
        ''' </summary>
        Private userLanguageField As String

        ''' <summary>
        ''' The explicit name "Street" fixes the element name for each item. Renaming the property
        ''' or the StreetImportStreet type would leave the XML unchanged, while editing this string
        ''' would change it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Street")>
        Public Property Street() As StreetImportStreet()
            Get
                ' Returns the stored array reference itself, not a copy. Changes a caller makes to
                ' its items show up the next time the object is serialized.
                Return Me.streetField
            End Get
            Set(ByVal value As StreetImportStreet())
                ' Keeps the caller's array reference as given. Later edits to that array by the
                ' caller also change what gets serialized.
                Me.streetField = value
            End Set
        End Property

        ''' <summary>
        ''' Attributes are written on the root element in declaration order, but XML gives attribute
        ''' order no meaning. Only the names matter to the reader.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set(ByVal value As String)
                Me.userField = value
            End Set
        End Property

        ''' <summary>
        ''' With no name given, the attribute takes the property name, e.g. SecurityToken="abc". It
        ''' is written without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set(ByVal value As String)
                Me.securityTokenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set(ByVal value As String)
                Me.onBehalfRoleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set(ByVal value As String)
                Me.onBehalfEntityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set(ByVal value As String)
                Me.userLanguageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One street row. Every member is a String, so nothing here is typed, parsed or range-checked:
    ''' NBR_FRM and NBR_TO go out as text exactly as given, e.g. "1" and "99". Element names equal
    ''' property names, written in declaration order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/StreetImportSchema")>
    Public Class StreetImportStreet

        ''' <summary>
        ''' Backing fields are not serialized directly. XmlSerializer reads and writes only the
        ''' public properties below.
        ''' </summary>
        Private fUNC_CDEField As String

        Private cDEField As String

        Private zIPField As String

        Private nAMField As String

        Private sTTY_CDEField As String

        Private sTSD_CDEField As String

        Private sTKD_CDEField As String

        Private cTYField As String

        Private mCPField As String

        Private cTRY_CDEField As String

        Private nBR_FRMField As String

        Private nBR_TOField As String

        Private lNGE_CDEField As String

        Private cDE_PARField As String

        Private kBO_NAM_NLField As String

        Private kBO_NAM_FRField As String

        Private kBO_NAM_DEField As String

        Private uSD_NAM_NLField As String

        Private uSD_NAM_FRField As String

        Private uSD_NAM_DEField As String

        ''' <summary>
        ''' Has no XML attribute, so it is written as a child element named FUNC_CDE. A Nothing
        ''' value leaves the element out entirely, while an empty string writes an empty FUNC_CDE
        ''' element. The same holds for every property in this class.
        ''' </summary>
        Public Property FUNC_CDE() As String
            Get
                Return Me.fUNC_CDEField
            End Get
            Set(ByVal value As String)
                ' Accepts any value, including Nothing. Setting Nothing after a value was assigned
                ' removes the element from the next serialization.
                Me.fUNC_CDEField = value
            End Set
        End Property

        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set(ByVal value As String)
                Me.cDEField = value
            End Set
        End Property

        ''' <summary>
        ''' Being a String keeps the text exactly as entered, so a code such as "0100" stays four
        ''' characters with its leading zero. A numeric type would turn it into 100.
        ''' </summary>
        Public Property ZIP() As String
            Get
                Return Me.zIPField
            End Get
            Set(ByVal value As String)
                Me.zIPField = value
            End Set
        End Property

        Public Property NAM() As String
            Get
                Return Me.nAMField
            End Get
            Set(ByVal value As String)
                Me.nAMField = value
            End Set
        End Property

        Public Property STTY_CDE() As String
            Get
                Return Me.sTTY_CDEField
            End Get
            Set(ByVal value As String)
                Me.sTTY_CDEField = value
            End Set
        End Property

        Public Property STSD_CDE() As String
            Get
                Return Me.sTSD_CDEField
            End Get
            Set(ByVal value As String)
                Me.sTSD_CDEField = value
            End Set
        End Property

        Public Property STKD_CDE() As String
            Get
                Return Me.sTKD_CDEField
            End Get
            Set(ByVal value As String)
                Me.sTKD_CDEField = value
            End Set
        End Property

        Public Property CTY() As String
            Get
                Return Me.cTYField
            End Get
            Set(ByVal value As String)
                Me.cTYField = value
            End Set
        End Property

        Public Property MCP() As String
            Get
                Return Me.mCPField
            End Get
            Set(ByVal value As String)
                Me.mCPField = value
            End Set
        End Property

        Public Property CTRY_CDE() As String
            Get
                Return Me.cTRY_CDEField
            End Get
            Set(ByVal value As String)
                Me.cTRY_CDEField = value
            End Set
        End Property

        ''' <summary>
        ''' No check ties this value to NBR_TO. A pair such as "99" and "1", or a non-numeric value,
        ''' is sent unchanged and left for the receiver to judge.
        ''' </summary>
        Public Property NBR_FRM() As String
            Get
                Return Me.nBR_FRMField
            End Get
            Set(ByVal value As String)
                Me.nBR_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Compared with NBR_FRM only as text, if at all. As strings, "10" sorts before "9", so any
        ''' ordering done on these values gives text order, not numeric order.
        ''' </summary>
        Public Property NBR_TO() As String
            Get
                Return Me.nBR_TOField
            End Get
            Set(ByVal value As String)
                Me.nBR_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' Per-street language value, sent only when set. It has no link to the root UserLanguage
        ''' attribute, so the two may differ within one import.
        ''' </summary>
        Public Property LNGE_CDE() As String
            Get
                Return Me.lNGE_CDEField
            End Get
            Set(ByVal value As String)
                Me.lNGE_CDEField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and written independently of CDE. Nothing here checks that it refers to another
        ''' street in the same import or to any existing code.
        ''' </summary>
        Public Property CDE_PAR() As String
            Get
                Return Me.cDE_PARField
            End Get
            Set(ByVal value As String)
                Me.cDE_PARField = value
            End Set
        End Property

        ''' <summary>
        ''' Three parallel name fields per language suffix, here and in USD_NAM_*. Each is optional
        ''' and independent of the others, and none is filled from another by this class.
        ''' </summary>
        Public Property KBO_NAM_NL() As String
            Get
                ' Getters in this class return the stored value unchanged, with no trimming,
                ' defaulting or fallback to another language variant.
                Return Me.kBO_NAM_NLField
            End Get
            Set(ByVal value As String)
                Me.kBO_NAM_NLField = value
            End Set
        End Property

        Public Property KBO_NAM_FR() As String
            Get
                Return Me.kBO_NAM_FRField
            End Get
            Set(ByVal value As String)
                Me.kBO_NAM_FRField = value
            End Set
        End Property

        Public Property KBO_NAM_DE() As String
            Get
                Return Me.kBO_NAM_DEField
            End Get
            Set(ByVal value As String)
                Me.kBO_NAM_DEField = value
            End Set
        End Property

        Public Property USD_NAM_NL() As String
            Get
                Return Me.uSD_NAM_NLField
            End Get
            Set(ByVal value As String)
                Me.uSD_NAM_NLField = value
            End Set
        End Property

        Public Property USD_NAM_FR() As String
            Get
                Return Me.uSD_NAM_FRField
            End Get
            Set(ByVal value As String)
                Me.uSD_NAM_FRField = value
            End Set
        End Property

        ''' <summary>
        ''' Being the last property declared, this is written as the last child element of each
        ''' Street. Adding new properties after it would place their elements after this one.
        ''' </summary>
        Public Property USD_NAM_DE() As String
            Get
                Return Me.uSD_NAM_DEField
            End Get
            Set(ByVal value As String)
                Me.uSD_NAM_DEField = value
            End Set
        End Property
    End Class


End Namespace
