' Maps a party overview document for XmlSerializer: a PartyOverviewExport root that carries a
' flattened list of PartyOverviewExportParty records and four string attributes. User,
' SecurityToken, ReturnCode and ReturnMessage are written as XML attributes on the root element
' rather than as child elements, and the same four appear on ProductionUnitExport and
' SanitaryUnitOverviewExport. Each party record repeats the address-style group used by the
' movement notification classes and adds LNGE_CDE and PATY_PAST_CDE. Its one Date member, UPD_DTE,
' is optional and is governed by a companion Boolean flag.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Root of the party overview. It uses its own namespace literal, different from the movement
    ''' notification classes, so elements written for one set of classes do not bind to the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PartyOverviewExportS"& _ 
        "chema")>  _
    Public Class PartyOverviewExport
        
        Private partyField() As PartyOverviewExportParty
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' Flattened array: each PartyOverviewExportParty is written as its own Party element
        ''' directly under the root. A Nothing array writes no Party elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Party")>  _
        Public Property Party() As PartyOverviewExportParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute places User on the root element as an attribute. Being a String, a Nothing
        ''' value writes no attribute at all.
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
        ''' ReturnCode and ReturnMessage are stored as plain strings; nothing in this class checks
        ''' or interprets their values.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PartyOverviewExportS"& _ 
        "chema")>  _
    Public Class PartyOverviewExportParty
        
        Private cDEField As String
        
        Private nAMField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing, so the element's presence is tracked
        ''' separately in uPD_DTEFieldSpecified.
        ''' </summary>
        Private uPD_DTEField As Date
        
        Private uPD_DTEFieldSpecified As Boolean
        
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
        
        Private lNGE_CDEField As String
        
        Private pATY_PAST_CDEField As String
        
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
        
        ''' <summary>
        ''' While UPD_DTESpecified is False, this property still returns a value: whatever was last
        ''' assigned, or the Date type's default if nothing was.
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
        ''' XmlSerializer pairs a Boolean property named after a member plus Specified with that
        ''' member. When writing, UPD_DTE is emitted only if this is True; when reading, the
        ''' serializer sets it True if the element is found. XmlIgnore keeps the flag itself out of
        ''' the XML. Assigning UPD_DTE without also setting this to True silently drops the date
        ''' from the output.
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
        
        ''' <summary>
        ''' LNGE_CDE and PATY_PAST_CDE go beyond the address group that the movement party class
        ''' carries.
        ''' </summary>
        Public Property LNGE_CDE() As String
            Get
                Return Me.lNGE_CDEField
            End Get
            Set
                Me.lNGE_CDEField = value
            End Set
        End Property
        
        Public Property PATY_PAST_CDE() As String
            Get
                Return Me.pATY_PAST_CDEField
            End Get
            Set
                Me.pATY_PAST_CDEField = value
            End Set
        End Property
    End Class
    
End Namespace
