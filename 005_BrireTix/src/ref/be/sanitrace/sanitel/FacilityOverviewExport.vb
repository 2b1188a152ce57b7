' Models a facility overview document for XML serialization. A container class carries a repeated
' list of facility records plus four string attributes. Each record class holds one facility's
' identifiers, address parts, a second group of LIA_ values, geographic values and a validity
' period. The serializer fills these objects on reading and walks them on writing; the classes
' hold no logic, only fields behind property accessors. Each value-typed member of a record has a
' Specified companion, so its presence in the XML is controlled separately from its value.
Option Strict On
Option Explicit On

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Container type. Its Namespace argument is the namespace its Facility children are bound
    ''' under, and it is the same as the one on FacilityOverviewExportFacility.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FacilityOverviewExportSchema")>  _
    Public Class FacilityOverviewExport
        
        ''' <summary>
        ''' Holds the facility records in the order they appear in the XML. It is Nothing until
        ''' assigned or deserialized.
        ''' </summary>
        Private facilityField() As FacilityOverviewExportFacility
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' A named XmlElement makes each array item a Facility element placed directly under the
        ''' container with no wrapper. A list of two records reads and writes as two sibling
        ''' Facility elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Facility")>  _
        Public Property Facility() As FacilityOverviewExportFacility()
            Get
                Return Me.facilityField
            End Get
            Set
                Me.facilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' User, SecurityToken, ReturnCode and ReturnMessage are XML attributes on the container
        ''' element. Any that is Nothing is left out on writing, and an absent attribute leaves the
        ''' property Nothing on reading.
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
    ''' One facility record. String members are emitted only when not Nothing. The eight value-typed
    ''' members, dates and decimals, are emitted only when their Specified flag is True, and each
    ''' defaults to its type's zero value when missing from the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FacilityOverviewExportSchema")>  _
    Public Class FacilityOverviewExportFacility
        
        ''' <summary>
        ''' FATP_CDE and CDE are stored exactly as given. No uniqueness or format rule is applied,
        ''' so duplicates across records pass through unchanged.
        ''' </summary>
        Private fATP_CDEField As String
        
        Private cDEField As String
        
        Private nAMField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        Private aL1Field As String
        
        Private aL2Field As String
        
        Private sTRField As String
        
        Private nBRField As String
        
        Private bOXField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private cTRY_CDEField As String
        
        Private tPHField As String
        
        ''' <summary>
        ''' The LIA_ fields mirror the names of the code, name, reference and address members but
        ''' are stored separately. Nothing in this class copies values between the two groups or
        ''' keeps them in step.
        ''' </summary>
        Private lIA_CDEField As String
        
        Private lIA_NAMField As String
        
        Private lIA_REF_NBRField As String
        
        Private lIA_EXT_REF_NBRField As String
        
        Private lIA_AL1Field As String
        
        Private lIA_AL2Field As String
        
        Private lIA_STRField As String
        
        Private lIA_NBRField As String
        
        ''' <summary>
        ''' Each Date and Decimal field below is paired with a Boolean field that is False by
        ''' default. A new record therefore writes none of these values until the flags are set.
        ''' </summary>
        Private uPD_DTEField As Date
        
        Private uPD_DTEFieldSpecified As Boolean
        
        Private gEO_LATField As Decimal
        
        Private gEO_LATFieldSpecified As Boolean
        
        Private gEO_LONField As Decimal
        
        Private gEO_LONFieldSpecified As Boolean
        
        Private gEO_XField As Decimal
        
        Private gEO_XFieldSpecified As Boolean
        
        Private gEO_YField As Decimal
        
        Private gEO_YFieldSpecified As Boolean
        
        Private gXYS_CDEField As String
        
        Private gEO_STR_LTHField As Decimal
        
        Private gEO_STR_LTHFieldSpecified As Boolean
        
        Private gEO_PLG_DEFField As String
        
        Private gIS_REFField As String
        
        Private bEG_DTEField As Date
        
        Private bEG_DTEFieldSpecified As Boolean
        
        Private eND_DTEField As Date
        
        Private eND_DTEFieldSpecified As Boolean
        
        Private fAST_CDEField As String
        
        Public Property FATP_CDE() As String
            Get
                Return Me.fATP_CDEField
            End Get
            Set
                Me.fATP_CDEField = value
            End Set
        End Property
        
        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property
        
        Public Property NAM() As String
            Get
                Return Me.nAMField
            End Get
            Set
                Me.nAMField = value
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
        
        Public Property EXT_REF_NBR() As String
            Get
                Return Me.eXT_REF_NBRField
            End Get
            Set
                Me.eXT_REF_NBRField = value
            End Set
        End Property
        
        Public Property AL1() As String
            Get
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
        ''' The brackets only escape the identifier in Visual Basic. The property name seen by the
        ''' serializer, and so the element name, is STR.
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
                Return Me.bOXField
            End Get
            Set
                Me.bOXField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ZIP, CTY, MCP and CTRY_CDE are kept as text, so leading zeros in a ZIP such as 0100
        ''' survive a round trip.
        ''' </summary>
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
                Return Me.mCPField
            End Get
            Set
                Me.mCPField = value
            End Set
        End Property
        
        Public Property CTRY_CDE() As String
            Get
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
        
        Public Property LIA_CDE() As String
            Get
                Return Me.lIA_CDEField
            End Get
            Set
                Me.lIA_CDEField = value
            End Set
        End Property
        
        Public Property LIA_NAM() As String
            Get
                Return Me.lIA_NAMField
            End Get
            Set
                Me.lIA_NAMField = value
            End Set
        End Property
        
        Public Property LIA_REF_NBR() As String
            Get
                Return Me.lIA_REF_NBRField
            End Get
            Set
                Me.lIA_REF_NBRField = value
            End Set
        End Property
        
        Public Property LIA_EXT_REF_NBR() As String
            Get
                Return Me.lIA_EXT_REF_NBRField
            End Get
            Set
                Me.lIA_EXT_REF_NBRField = value
            End Set
        End Property
        
        Public Property LIA_AL1() As String
            Get
                Return Me.lIA_AL1Field
            End Get
            Set
                Me.lIA_AL1Field = value
            End Set
        End Property
        
        Public Property LIA_AL2() As String
            Get
                Return Me.lIA_AL2Field
            End Get
            Set
                Me.lIA_AL2Field = value
            End Set
        End Property
        
        Public Property LIA_STR() As String
            Get
                Return Me.lIA_STRField
            End Get
            Set
                Me.lIA_STRField = value
            End Set
        End Property
        
        Public Property LIA_NBR() As String
            Get
                Return Me.lIA_NBRField
            End Get
            Set
                Me.lIA_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UPD_DTE is written only together with UPD_DTESpecified. A freshly created record has the
        ''' default Date and the flag set to False.
        ''' </summary>
        Public Property UPD_DTE() As Date
            Get
                Return Me.uPD_DTEField
            End Get
            Set
                Me.uPD_DTEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with UPD_DTE by the
        ''' Specified suffix, so both names must change together. On reading, it is True only if
        ''' UPD_DTE was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UPD_DTESpecified() As Boolean
            Get
                Return Me.uPD_DTEFieldSpecified
            End Get
            Set
                Me.uPD_DTEFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' GEO_LAT is a Decimal, so the serializer writes its exact decimal text. Assigning 50.5
        ''' without setting GEO_LATSpecified to True writes nothing for it.
        ''' </summary>
        Public Property GEO_LAT() As Decimal
            Get
                Return Me.gEO_LATField
            End Get
            Set
                Me.gEO_LATField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_LATSpecified() As Boolean
            Get
                Return Me.gEO_LATFieldSpecified
            End Get
            Set
                Me.gEO_LATFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' GEO_LON follows the same rule through GEO_LONSpecified. The two flags are independent,
        ''' so latitude can be written without longitude.
        ''' </summary>
        Public Property GEO_LON() As Decimal
            Get
                Return Me.gEO_LONField
            End Get
            Set
                Me.gEO_LONField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_LONSpecified() As Boolean
            Get
                Return Me.gEO_LONFieldSpecified
            End Get
            Set
                Me.gEO_LONFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' GEO_X and GEO_Y are a second pair of Decimal values with their own flags, independent of
        ''' GEO_LAT and GEO_LON. Nothing here converts between the two pairs.
        ''' </summary>
        Public Property GEO_X() As Decimal
            Get
                Return Me.gEO_XField
            End Get
            Set
                Me.gEO_XField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_XSpecified() As Boolean
            Get
                Return Me.gEO_XFieldSpecified
            End Get
            Set
                Me.gEO_XFieldSpecified = value
            End Set
        End Property
        
        Public Property GEO_Y() As Decimal
            Get
                Return Me.gEO_YField
            End Get
            Set
                Me.gEO_YField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_YSpecified() As Boolean
            Get
                Return Me.gEO_YFieldSpecified
            End Get
            Set
                Me.gEO_YFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' GXYS_CDE is a string and is written whenever it is not Nothing, regardless of whether
        ''' GEO_X or GEO_Y are flagged.
        ''' </summary>
        Public Property GXYS_CDE() As String
            Get
                Return Me.gXYS_CDEField
            End Get
            Set
                Me.gXYS_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' GEO_STR_LTH is another optional Decimal, controlled by GEO_STR_LTHSpecified. A value of
        ''' 0 with the flag True is written as 0, while a False flag omits it.
        ''' </summary>
        Public Property GEO_STR_LTH() As Decimal
            Get
                Return Me.gEO_STR_LTHField
            End Get
            Set
                Me.gEO_STR_LTHField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GEO_STR_LTHSpecified() As Boolean
            Get
                Return Me.gEO_STR_LTHFieldSpecified
            End Get
            Set
                Me.gEO_STR_LTHFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' GEO_PLG_DEF and GIS_REF are plain strings; their contents are not checked or parsed
        ''' here.
        ''' </summary>
        Public Property GEO_PLG_DEF() As String
            Get
                Return Me.gEO_PLG_DEFField
            End Get
            Set
                Me.gEO_PLG_DEFField = value
            End Set
        End Property
        
        Public Property GIS_REF() As String
            Get
                Return Me.gIS_REFField
            End Get
            Set
                Me.gIS_REFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BEG_DTE and END_DTE are independent optional dates. Nothing here checks that END_DTE
        ''' comes after BEG_DTE, and either one may be absent.
        ''' </summary>
        Public Property BEG_DTE() As Date
            Get
                Return Me.bEG_DTEField
            End Get
            Set
                Me.bEG_DTEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BEG_DTESpecified() As Boolean
            Get
                Return Me.bEG_DTEFieldSpecified
            End Get
            Set
                Me.bEG_DTEFieldSpecified = value
            End Set
        End Property
        
        Public Property END_DTE() As Date
            Get
                Return Me.eND_DTEField
            End Get
            Set
                Me.eND_DTEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, END_DTESpecified False means no END_DTE element arrived. END_DTE then holds
        ''' the default Date rather than a real end.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property END_DTESpecified() As Boolean
            Get
                Return Me.eND_DTEFieldSpecified
            End Get
            Set
                Me.eND_DTEFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' FAST_CDE is a plain string code, omitted on writing when Nothing.
        ''' </summary>
        Public Property FAST_CDE() As String
            Get
                Return Me.fAST_CDEField
            End Get
            Set
                Me.fAST_CDEField = value
            End Set
        End Property
    End Class
End Namespace
