Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Root of a production unit overview export, with the same four root attributes as the other
    ''' exports. Its namespace URI differs from the one used by the production unit export. So these
    ''' classes do not read that export's elements, even where the element names match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitOverv"& _ 
        "iewExportSchema")>  _
    Public Class ProductionUnitOverviewExport
        
        ''' <summary>
        ''' Backing store for ProductionUnit. The setter keeps the array reference it is given and
        ''' copies nothing, so a caller that holds the same array and edits its items is also
        ''' changing this object.
        ''' </summary>
        Private productionUnitField() As ProductionUnitOverviewExportProductionUnit
        
        ''' <summary>
        ''' Stays Nothing until the User attribute is read or the property is set. No check here
        ''' ties it to SecurityToken or to any other root value.
        ''' </summary>
        Private userField As String
        
        ''' <summary>
        ''' Stored and returned exactly as given, with no trimming or validation, like every other
        ''' root field.
        ''' </summary>
        Private securityTokenField As String
        
        ''' <summary>
        ''' ReturnCode and ReturnMessage are independent fields and nothing here keeps them
        ''' consistent. For example, a root carrying only ReturnMessage reads back with ReturnCode
        ''' still Nothing.
        ''' </summary>
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' Each ProductionUnit element sits directly under the root and becomes one item, in
        ''' document order. The property is Nothing rather than an empty array when none are
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProductionUnit")>  _
        Public Property ProductionUnit() As ProductionUnitOverviewExportProductionUnit()
            Get
                ' Returns the stored array itself. A caller must test for Nothing before a For
                ' Each, because looping over Nothing throws NullReferenceException when the export
                ' had no ProductionUnit elements.
                Return Me.productionUnitField
            End Get
            Set
                ' On write, Nothing and an empty array give the same result: no ProductionUnit
                ' elements under the root. A round trip of an empty array therefore comes back as
                ' Nothing.
                Me.productionUnitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no name argument, the attribute takes the property name, unqualified, on the root.
        ''' Renaming this property renames the XML attribute and breaks reading of existing exports.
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
        
        ''' <summary>
        ''' A missing attribute leaves Nothing. On write, Nothing is omitted entirely rather than
        ''' written as an empty attribute.
        ''' </summary>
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
        ''' An attribute on the root, kept as text with no numeric conversion, and Nothing when the
        ''' attribute is missing.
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
        
        ''' <summary>
        ''' An attribute that is present but empty reads as an empty string, which callers can tell
        ''' apart from Nothing for a missing one.
        ''' </summary>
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
    ''' One production unit in the overview, stored flat. The PRC_, SNUN_, FCLT_ and RSP_ groups are
    ''' separate String properties on the same element, not nested objects. PRUN_IDX is the only
    ''' typed member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitOverv"& _ 
        "iewExportSchema")>  _
    Public Class ProductionUnitOverviewExportProductionUnit
        
        ''' <summary>
        ''' Each field backs exactly one property of matching name. The properties carry no XML
        ''' attributes, so each maps to a child element named exactly like the property in this
        ''' type's namespace, and a property rename is a format change.
        ''' </summary>
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' The six PRC_ fields are filled independently. Any subset may be present in an element,
        ''' and the rest stay Nothing.
        ''' </summary>
        Private pRC_REF_NBRField As String
        
        Private pRC_NAMField As String
        
        Private pRC_STRField As String
        
        Private pRC_NBRField As String
        
        ''' <summary>
        ''' Kept as String, so leading zeros and non-digit characters pass through unchanged. A
        ''' value such as 0100 is not reduced to 100.
        ''' </summary>
        Private pRC_ZIPField As String
        
        Private pRC_CTYField As String
        
        ''' <summary>
        ''' Code values are held as raw text. Nothing in this class checks them against a list of
        ''' allowed codes.
        ''' </summary>
        Private sUTP_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private sNUN_REF_NBRField As String
        
        Private fCLT_CDEField As String
        
        Private fCLT_NAMField As String
        
        Private fCLT_REF_NBRField As String
        
        Private fLTP_CDEField As String
        
        Private fALO_REF_NBRField As String
        
        ''' <summary>
        ''' The PRC_ group has no AL1, AL2, BOX, MCP, CTRY_CDE or TPH counterpart. So it is a
        ''' shorter address than this unprefixed set, not a copy of it.
        ''' </summary>
        Private aL1Field As String
        
        Private aL2Field As String
        
        Private sTRField As String
        
        Private nBRField As String
        
        Private bOXField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private cTRY_CDEField As String
        
        ''' <summary>
        ''' Text rather than a number, so spaces, a leading plus sign and leading zeros survive a
        ''' round trip.
        ''' </summary>
        Private tPHField As String
        
        ''' <summary>
        ''' The RSP_ members form a second full address and phone set. It is independent of the
        ''' unprefixed AL1 to TPH members, so filling one set leaves the other untouched.
        ''' </summary>
        Private rSP_CDEField As String
        
        Private rSP_NAMField As String
        
        Private rSP_REF_NBRField As String
        
        ''' <summary>
        ''' RSP_EXT_REF_NBR has no counterpart in the other groups. It is stored separately from
        ''' RSP_REF_NBR, and either may be present without the other.
        ''' </summary>
        Private rSP_EXT_REF_NBRField As String
        
        Private rSP_AL1Field As String
        
        Private rSP_AL2Field As String
        
        Private rSP_STRField As String
        
        Private rSP_NBRField As String
        
        Private rSP_BOXField As String
        
        Private rSP_ZIPField As String
        
        Private rSP_CTYField As String
        
        Private rSP_MCPField As String
        
        Private rSP_CTRY_CDEField As String
        
        Private rSP_TPHField As String
        
        ''' <summary>
        ''' Starts at 0 on construction and after reading an element that has no PRUN_IDX child.
        ''' </summary>
        Private pRUN_IDXField As Long
        
        ''' <summary>
        ''' Starts False, so a freshly built instance that is written out has no PRUN_IDX element
        ''' until this flag is set True.
        ''' </summary>
        Private pRUN_IDXFieldSpecified As Boolean
        
        Public Property REF_NBR() As String
            Get
                ' As with every string member here, an element that is missing leaves Nothing,
                ' while an empty element such as <REF_NBR/> reads as an empty string.
                Return Me.rEF_NBRField
            End Get
            Set
                ' No validation on set. Nothing, empty or very long strings are all accepted and
                ' written back as they are.
                Me.rEF_NBRField = value
            End Set
        End Property
        
        Public Property PRC_REF_NBR() As String
            Get
                Return Me.pRC_REF_NBRField
            End Get
            Set
                Me.pRC_REF_NBRField = value
            End Set
        End Property
        
        Public Property PRC_NAM() As String
            Get
                Return Me.pRC_NAMField
            End Get
            Set
                Me.pRC_NAMField = value
            End Set
        End Property
        
        Public Property PRC_STR() As String
            Get
                ' PRC_STR and PRC_NBR are separate elements. Code that shows a full street line
                ' must join them itself.
                Return Me.pRC_STRField
            End Get
            Set
                Me.pRC_STRField = value
            End Set
        End Property
        
        Public Property PRC_NBR() As String
            Get
                Return Me.pRC_NBRField
            End Get
            Set
                Me.pRC_NBRField = value
            End Set
        End Property
        
        Public Property PRC_ZIP() As String
            Get
                Return Me.pRC_ZIPField
            End Get
            Set
                Me.pRC_ZIPField = value
            End Set
        End Property
        
        Public Property PRC_CTY() As String
            Get
                Return Me.pRC_CTYField
            End Get
            Set
                Me.pRC_CTYField = value
            End Set
        End Property
        
        Public Property SUTP_CDE() As String
            Get
                Return Me.sUTP_CDEField
            End Get
            Set
                ' Setting this value changes no other member. Each property in this class stands
                ' alone, with no derived or linked values.
                Me.sUTP_CDEField = value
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
        
        Public Property SNUN_REF_NBR() As String
            Get
                Return Me.sNUN_REF_NBRField
            End Get
            Set
                Me.sNUN_REF_NBRField = value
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
        
        Public Property FCLT_NAM() As String
            Get
                Return Me.fCLT_NAMField
            End Get
            Set
                Me.fCLT_NAMField = value
            End Set
        End Property
        
        Public Property FCLT_REF_NBR() As String
            Get
                Return Me.fCLT_REF_NBRField
            End Get
            Set
                Me.fCLT_REF_NBRField = value
            End Set
        End Property
        
        Public Property FLTP_CDE() As String
            Get
                Return Me.fLTP_CDEField
            End Get
            Set
                Me.fLTP_CDEField = value
            End Set
        End Property
        
        Public Property FALO_REF_NBR() As String
            Get
                Return Me.fALO_REF_NBRField
            End Get
            Set
                Me.fALO_REF_NBRField = value
            End Set
        End Property
        
        Public Property AL1() As String
            Get
                ' AL1 and AL2 are two separate elements. Splitting or merging address lines is
                ' left to the caller.
                Return Me.aL1Field
            End Get
            Set
                Me.aL1Field = value
            End Set
        End Property
        
        Public Property AL2() As String
            Get
                Return Me.aL2Field
            End Get
            Set
                Me.aL2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the identifier in Visual Basic. The XML element name stays STR.
        ''' </summary>
        Public Property [STR]() As String
            Get
                Return Me.sTRField
            End Get
            Set
                Me.sTRField = value
            End Set
        End Property
        
        Public Property NBR() As String
            Get
                Return Me.nBRField
            End Get
            Set
                Me.nBRField = value
            End Set
        End Property
        
        Public Property BOX() As String
            Get
                ' BOX is its own element, separate from NBR, so a house number and a box number
                ' are never combined here.
                Return Me.bOXField
            End Get
            Set
                Me.bOXField = value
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
        
        Public Property CTY() As String
            Get
                Return Me.cTYField
            End Get
            Set
                Me.cTYField = value
            End Set
        End Property
        
        Public Property MCP() As String
            Get
                ' Stored as text with no lookup or conversion, like the neighbouring CTY.
                Return Me.mCPField
            End Get
            Set
                Me.mCPField = value
            End Set
        End Property
        
        Public Property CTRY_CDE() As String
            Get
                ' Country code is kept verbatim. No case folding or length check is applied.
                Return Me.cTRY_CDEField
            End Get
            Set
                Me.cTRY_CDEField = value
            End Set
        End Property
        
        Public Property TPH() As String
            Get
                Return Me.tPHField
            End Get
            Set
                Me.tPHField = value
            End Set
        End Property
        
        Public Property RSP_CDE() As String
            Get
                ' Opens the RSP_ group. Reading one RSP_ element does not fill or clear any
                ' unprefixed or PRC_ member.
                Return Me.rSP_CDEField
            End Get
            Set
                Me.rSP_CDEField = value
            End Set
        End Property
        
        Public Property RSP_NAM() As String
            Get
                Return Me.rSP_NAMField
            End Get
            Set
                Me.rSP_NAMField = value
            End Set
        End Property
        
        Public Property RSP_REF_NBR() As String
            Get
                Return Me.rSP_REF_NBRField
            End Get
            Set
                Me.rSP_REF_NBRField = value
            End Set
        End Property
        
        Public Property RSP_EXT_REF_NBR() As String
            Get
                Return Me.rSP_EXT_REF_NBRField
            End Get
            Set
                ' Independent of RSP_REF_NBR on both read and write.
                Me.rSP_EXT_REF_NBRField = value
            End Set
        End Property
        
        Public Property RSP_AL1() As String
            Get
                Return Me.rSP_AL1Field
            End Get
            Set
                Me.rSP_AL1Field = value
            End Set
        End Property
        
        Public Property RSP_AL2() As String
            Get
                Return Me.rSP_AL2Field
            End Get
            Set
                Me.rSP_AL2Field = value
            End Set
        End Property
        
        Public Property RSP_STR() As String
            Get
                Return Me.rSP_STRField
            End Get
            Set
                Me.rSP_STRField = value
            End Set
        End Property
        
        Public Property RSP_NBR() As String
            Get
                Return Me.rSP_NBRField
            End Get
            Set
                Me.rSP_NBRField = value
            End Set
        End Property
        
        Public Property RSP_BOX() As String
            Get
                Return Me.rSP_BOXField
            End Get
            Set
                Me.rSP_BOXField = value
            End Set
        End Property
        
        Public Property RSP_ZIP() As String
            Get
                Return Me.rSP_ZIPField
            End Get
            Set
                ' Text like ZIP, so leading zeros are kept.
                Me.rSP_ZIPField = value
            End Set
        End Property
        
        Public Property RSP_CTY() As String
            Get
                Return Me.rSP_CTYField
            End Get
            Set
                Me.rSP_CTYField = value
            End Set
        End Property
        
        Public Property RSP_MCP() As String
            Get
                Return Me.rSP_MCPField
            End Get
            Set
                Me.rSP_MCPField = value
            End Set
        End Property
        
        Public Property RSP_CTRY_CDE() As String
            Get
                Return Me.rSP_CTRY_CDEField
            End Get
            Set
                Me.rSP_CTRY_CDEField = value
            End Set
        End Property
        
        Public Property RSP_TPH() As String
            Get
                ' The last string member. Like TPH, it is left as raw text for the caller to
                ' format.
                Return Me.rSP_TPHField
            End Get
            Set
                Me.rSP_TPHField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parsed as an xs:long. Text that is not an integer, or one outside the Long range, makes
        ''' deserialization throw. An absent element leaves 0, and only PRUN_IDXSpecified tells that
        ''' apart from a real 0.
        ''' </summary>
        Public Property PRUN_IDX() As Long
            Get
                ' Returns the stored value whether or not the flag is set. A reader that ignores
                ' PRUN_IDXSpecified treats a missing element as index 0.
                Return Me.pRUN_IDXField
            End Get
            Set
                ' Setting the value leaves PRUN_IDXSpecified untouched. For example, PRUN_IDX = 7
                ' on a new instance serializes with no PRUN_IDX element, and reading that output
                ' back gives 0.
                Me.pRUN_IDXField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion flag for PRUN_IDX, matched to it by name and kept out of the XML by XmlIgnore.
        ''' It is set True when PRUN_IDX is read, and PRUN_IDX is written only when it is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PRUN_IDXSpecified() As Boolean
            Get
                ' True after a read only if the element was present. A caller can test this before
                ' trusting PRUN_IDX.
                Return Me.pRUN_IDXFieldSpecified
            End Get
            Set
                ' Setting this True while PRUN_IDX is still 0 makes the writer emit an explicit 0.
                ' Setting it False hides whatever value is stored.
                Me.pRUN_IDXFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
