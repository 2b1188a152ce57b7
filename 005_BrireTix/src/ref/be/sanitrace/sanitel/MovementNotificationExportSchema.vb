' Defines the classes that XmlSerializer maps to and from elements of one schema namespace, each
' class standing for an anonymous complex type in that schema. Every class keeps only private
' fields behind plain get/set properties with no checks, so text is stored exactly as it arrives
' and a Nothing value means the element was absent. MovementNotificationExportMovementFacility is
' the only class here that contains others: it holds arrays of
' MovementNotificationExportMovementFacilitySanitaryUnit and
' MovementNotificationExportMovementFacilityNotificationLocation, written as repeated sibling
' elements inside the facility. The party, facility, notification location and animal classes
' share many member names, but each declares its own copy; there is no common base class.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Holds one party record: identifying codes and numbers (NPTP_CDE, CDE, NAM, REF_NBR,
    ''' EXT_REF_NBR), followed by an address-style group. AnonymousType:=True tells XmlSerializer
    ''' the schema type has no name of its own. The Namespace value is split across two literals
    ''' joined with &amp;, and the joined text must match incoming documents exactly. Elements in
    ''' any other namespace are skipped as unknown, which leaves the properties Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationE"& _ 
        "xportSchema")>  _
    Public Class MovementNotificationExportMovementParty
        
        ''' <summary>
        ''' Every field in this class is a String and starts as Nothing. XmlSerializer writes no
        ''' element for a Nothing string, so an unset property simply drops out of the output.
        ''' </summary>
        Private nPTP_CDEField As String
        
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
        ''' No XmlElement attribute renames this property, so it is written as a child element named
        ''' NPTP_CDE. The same holds for every unattributed property in these classes, which means
        ''' renaming a property renames its element and breaks matching with existing documents.
        ''' </summary>
        Public Property NPTP_CDE() As String
            Get
                Return Me.nPTP_CDEField
            End Get
            Set
                Me.nPTP_CDEField = value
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
        
        ''' <summary>
        ''' AL1 through TPH form an address group that also appears in
        ''' MovementNotificationExportMovementFacility,
        ''' MovementNotificationExportMovementFacilityNotificationLocation and
        ''' PartyOverviewExportParty. Each class declares its own copy, so a change to the group
        ''' must be repeated by hand in every class.
        ''' </summary>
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
        ''' The brackets make [STR] an escaped identifier. They are not part of the name, so the
        ''' element is still called STR.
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
        
        ''' <summary>
        ''' Here TPH closes the address group, but
        ''' MovementNotificationExportMovementFacilityNotificationLocation declares it before AL1,
        ''' so the group does not keep one fixed order across the classes.
        ''' </summary>
        Public Property TPH() As String
            Get
                Return Me.tPHField
            End Get
            Set
                Me.tPHField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one facility: the same identity and address members as the party class, plus FLTP_CDE
    ''' and two arrays of nested records. It is the only class in this file that refers to other
    ''' classes of the file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationE"& _ 
        "xportSchema")>  _
    Public Class MovementNotificationExportMovementFacility
        
        Private nFTP_CDEField As String
        
        Private cDEField As String
        
        Private nAMField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        Private fLTP_CDEField As String
        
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
        ''' Both array fields stay Nothing until the serializer or a caller assigns them, so code
        ''' that walks the units or locations should test for Nothing before looping.
        ''' </summary>
        Private sanitaryUnitField() As MovementNotificationExportMovementFacilitySanitaryUnit
        
        Private notificationLocationField() As MovementNotificationExportMovementFacilityNotificationLocation
        
        Public Property NFTP_CDE() As String
            Get
                Return Me.nFTP_CDEField
            End Get
            Set
                Me.nFTP_CDEField = value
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
        
        Public Property FLTP_CDE() As String
            Get
                Return Me.fLTP_CDEField
            End Get
            Set
                Me.fLTP_CDEField = value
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
        ''' XmlElement with a name on an array flattens it: each entry is written as its own
        ''' SanitaryUnit element directly inside the facility, with no wrapping list element. For
        ''' example, an array of three units gives three consecutive SanitaryUnit elements, and a
        ''' Nothing array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
        Public Property SanitaryUnit() As MovementNotificationExportMovementFacilitySanitaryUnit()
            Get
                Return Me.sanitaryUnitField
            End Get
            Set
                Me.sanitaryUnitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened the same way as SanitaryUnit, with each entry written as a
        ''' NotificationLocation element beside the facility's other child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NotificationLocation")>  _
        Public Property NotificationLocation() As MovementNotificationExportMovementFacilityNotificationLocation()
            Get
                Return Me.notificationLocationField
            End Get
            Set
                Me.notificationLocationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One sanitary unit nested in a facility. In this file it is referenced only by
    ''' MovementNotificationExportMovementFacility.SanitaryUnit. It carries codes and reference
    ''' numbers (SUTP_CDE, SUKD_CDE, ANSB_CDE_BAG, RDC_NBR, BLST_CDE) but no address group. It is a
    ''' separate type from SanitaryUnitOverviewExportSanitaryUnit, even though both are written as
    ''' SanitaryUnit elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationE"& _ 
        "xportSchema")>  _
    Public Class MovementNotificationExportMovementFacilitySanitaryUnit
        
        Private sUTP_CDEField As String
        
        Private cDEField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        ''' <summary>
        ''' All eight members are Strings, including RDC_NBR, so no numeric parsing or range check
        ''' happens when a document is read.
        ''' </summary>
        Private sUKD_CDEField As String
        
        Private aNSB_CDE_BAGField As String
        
        Private rDC_NBRField As String
        
        Private bLST_CDEField As String
        
        Public Property SUTP_CDE() As String
            Get
                Return Me.sUTP_CDEField
            End Get
            Set
                Me.sUTP_CDEField = value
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
        
        Public Property SUKD_CDE() As String
            Get
                Return Me.sUKD_CDEField
            End Get
            Set
                Me.sUKD_CDEField = value
            End Set
        End Property
        
        Public Property ANSB_CDE_BAG() As String
            Get
                Return Me.aNSB_CDE_BAGField
            End Get
            Set
                Me.aNSB_CDE_BAGField = value
            End Set
        End Property
        
        Public Property RDC_NBR() As String
            Get
                Return Me.rDC_NBRField
            End Get
            Set
                Me.rDC_NBRField = value
            End Set
        End Property
        
        Public Property BLST_CDE() As String
            Get
                Return Me.bLST_CDEField
            End Get
            Set
                Me.bLST_CDEField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One notification location nested in a facility. It repeats the address group, with TPH
    ''' placed before AL1, and it has FLTP_CDE but no CDE or NAM member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationE"& _ 
        "xportSchema")>  _
    Public Class MovementNotificationExportMovementFacilityNotificationLocation
        
        Private fLTP_CDEField As String
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        Private tPHField As String
        
        Private aL1Field As String
        
        Private aL2Field As String
        
        Private sTRField As String
        
        Private nBRField As String
        
        Private bOXField As String
        
        Private zIPField As String
        
        Private cTYField As String
        
        Private mCPField As String
        
        Private cTRY_CDEField As String
        
        Public Property FLTP_CDE() As String
            Get
                Return Me.fLTP_CDEField
            End Get
            Set
                Me.fLTP_CDEField = value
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
        
        Public Property TPH() As String
            Get
                Return Me.tPHField
            End Get
            Set
                Me.tPHField = value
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
    End Class
    
    ''' <summary>
    ''' One animal record in the same namespace, made up of reference numbers and codes only, with
    ''' no nested classes and no address group.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationE"& _ 
        "xportSchema")>  _
    Public Class MovementNotificationExportMovementAnimal
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        ''' <summary>
        ''' BTH_DTE is a String rather than a Date, unlike UPD_DTE and DTE_IN in the other schemas.
        ''' Its text therefore reaches callers unparsed and needs no Specified flag, and any date
        ''' conversion or format check is left to the code that reads it.
        ''' </summary>
        Private bTH_DTEField As String
        
        Private hRTP_CDEField As String
        
        Private gNDR_CDEField As String
        
        Private aNRC_CDEField As String
        
        Private aNML_MRK_NBRField As String
        
        Private aNRT_CDEField As String
        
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
        
        Public Property BTH_DTE() As String
            Get
                Return Me.bTH_DTEField
            End Get
            Set
                Me.bTH_DTEField = value
            End Set
        End Property
        
        Public Property HRTP_CDE() As String
            Get
                Return Me.hRTP_CDEField
            End Get
            Set
                Me.hRTP_CDEField = value
            End Set
        End Property
        
        Public Property GNDR_CDE() As String
            Get
                Return Me.gNDR_CDEField
            End Get
            Set
                Me.gNDR_CDEField = value
            End Set
        End Property
        
        Public Property ANRC_CDE() As String
            Get
                Return Me.aNRC_CDEField
            End Get
            Set
                Me.aNRC_CDEField = value
            End Set
        End Property
        
        Public Property ANML_MRK_NBR() As String
            Get
                Return Me.aNML_MRK_NBRField
            End Get
            Set
                Me.aNML_MRK_NBRField = value
            End Set
        End Property
        
        Public Property ANRT_CDE() As String
            Get
                Return Me.aNRT_CDEField
            End Get
            Set
                Me.aNRT_CDEField = value
            End Set
        End Property
    End Class
    
End Namespace
