' Maps two XML schemas onto objects for XmlSerializer. AnimalExternalLabsExportAnimalCVET is a
' flat record, while AnimalExport holds four string attributes and an array of AnimalExportAnimal,
' and each animal holds History and Risk arrays. No class contains logic: each property only reads
' or writes its private field, and the serializer does all conversion to and from XML text through
' these accessors. Every value-typed member except USR_CRE_DTE has an XmlIgnore'd Specified flag
' that decides whether its element is written. No setter touches that flag, so callers must set
' the value and its flag together. No class declares a constructor, so fields start at their type
' defaults.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Flat record of nineteen strings and one integer key, mapped as an anonymous type.
    ''' AnonymousType means the class name never appears as an XML type name; the element name comes
    ''' from whatever declaration refers to the class. Its child elements are qualified by the
    ''' AnimalExternalLabsExportSchema namespace, not the AnimalExportSchema namespace of the
    ''' classes below. DebuggerStepThrough makes the debugger step over every accessor here, and
    ''' DesignerCategory code makes Visual Studio open the class in the code editor instead of a
    ''' designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExportSchema")>  _
    Public Class AnimalExternalLabsExportAnimalCVET
        
        ''' <summary>
        ''' All string fields start as Nothing. XmlSerializer omits an element whose string is
        ''' Nothing, so unset members are absent from the output, whereas an empty string still
        ''' yields an empty element.
        ''' </summary>
        Private pAVT_ORD_NBRField As String
        
        Private pAVT_VEOR_CDEField As String
        
        Private pAVT_EMA_OFFField As String
        
        ''' <summary>
        ''' PATY_REF_NBR, PATY_CDE and PATY_PAKD_CDE are kept as unconstrained text. No length or
        ''' code-list check happens here, so any value is written as assigned, and any value found
        ''' in incoming XML is accepted.
        ''' </summary>
        Private pATY_REF_NBRField As String
        
        Private pATY_CDEField As String
        
        Private pATY_PAKD_CDEField As String
        
        Private pACO_NAM_LSTField As String
        
        Private pACO_NAM_FRTField As String
        
        Private pACO_EXT_REF_NBRField As String
        
        ''' <summary>
        ''' PACO_STR, PACO_NBR and PACO_BOX are stored as text, so values with leading zeros or
        ''' letters pass through unchanged instead of being parsed as numbers.
        ''' </summary>
        Private pACO_STRField As String
        
        Private pACO_NBRField As String
        
        Private pACO_BOXField As String
        
        ''' <summary>
        ''' PACO_AL1 and PACO_AL2 are separate elements. The class neither joins them nor requires
        ''' the first before the second, so either may be present alone.
        ''' </summary>
        Private pACO_AL1Field As String
        
        Private pACO_AL2Field As String
        
        ''' <summary>
        ''' PACO_ZIP is also text, so a value such as 0123 keeps its leading zero on the way out,
        ''' which an Integer field would drop.
        ''' </summary>
        Private pACO_ZIPField As String
        
        Private pACO_MCPField As String
        
        Private pACO_CTYField As String
        
        ''' <summary>
        ''' PACO_TPH and PACO_GSM are plain strings as well, so their formatting, including spaces
        ''' or symbols, is written exactly as stored, with only the serializer's XML escaping
        ''' applied.
        ''' </summary>
        Private pACO_TPHField As String
        
        Private pACO_GSMField As String
        
        ''' <summary>
        ''' Integer key for the record. As a value type it cannot be Nothing, so its default 0
        ''' cannot be told apart from a real 0 without the companion flag below.
        ''' </summary>
        Private animalExternalLabsExport_IdField As Integer
        
        ''' <summary>
        ''' Companion presence flag. XmlSerializer emits AnimalExternalLabsExport_Id only while this
        ''' is True, and sets it to True when reading a document that contains the element. It
        ''' starts False, so a freshly built object omits the Id even after the Id property is
        ''' assigned, unless this flag is also set.
        ''' </summary>
        Private animalExternalLabsExport_IdFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property PAVT_ORD_NBR() As String
            Get
                ' Getter and setter are plain pass-throughs with no trimming or validation, so
                ' whatever the caller stores is exactly what the serializer writes.
                Return Me.pAVT_ORD_NBRField
            End Get
            Set
                ' Assigning Nothing here removes the element from the next serialized output; the
                ' setter does not require a value to be present.
                Me.pAVT_ORD_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PAVT_VEOR_CDE() As String
            Get
                Return Me.pAVT_VEOR_CDEField
            End Get
            Set
                Me.pAVT_VEOR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PAVT_EMA_OFF() As String
            Get
                Return Me.pAVT_EMA_OFFField
            End Get
            Set
                Me.pAVT_EMA_OFFField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PATY_REF_NBR() As String
            Get
                Return Me.pATY_REF_NBRField
            End Get
            Set
                Me.pATY_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PATY_CDE() As String
            Get
                Return Me.pATY_CDEField
            End Get
            Set
                Me.pATY_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PATY_PAKD_CDE() As String
            Get
                Return Me.pATY_PAKD_CDEField
            End Get
            Set
                Me.pATY_PAKD_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_NAM_LST() As String
            Get
                Return Me.pACO_NAM_LSTField
            End Get
            Set
                Me.pACO_NAM_LSTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_NAM_FRT() As String
            Get
                Return Me.pACO_NAM_FRTField
            End Get
            Set
                Me.pACO_NAM_FRTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_EXT_REF_NBR() As String
            Get
                Return Me.pACO_EXT_REF_NBRField
            End Get
            Set
                Me.pACO_EXT_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_STR() As String
            Get
                Return Me.pACO_STRField
            End Get
            Set
                Me.pACO_STRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_NBR() As String
            Get
                Return Me.pACO_NBRField
            End Get
            Set
                Me.pACO_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_BOX() As String
            Get
                Return Me.pACO_BOXField
            End Get
            Set
                Me.pACO_BOXField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_AL1() As String
            Get
                Return Me.pACO_AL1Field
            End Get
            Set
                Me.pACO_AL1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_AL2() As String
            Get
                Return Me.pACO_AL2Field
            End Get
            Set
                Me.pACO_AL2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_ZIP() As String
            Get
                Return Me.pACO_ZIPField
            End Get
            Set
                Me.pACO_ZIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_MCP() As String
            Get
                Return Me.pACO_MCPField
            End Get
            Set
                Me.pACO_MCPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_CTY() As String
            Get
                Return Me.pACO_CTYField
            End Get
            Set
                Me.pACO_CTYField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_TPH() As String
            Get
                Return Me.pACO_TPHField
            End Get
            Set
                Me.pACO_TPHField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACO_GSM() As String
            Get
                Return Me.pACO_GSMField
            End Get
            Set
                Me.pACO_GSMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AnimalExternalLabsExport_Id() As Integer
            Get
                ' Reading this returns 0 both for a document that omitted the element and for one
                ' that held 0; check AnimalExternalLabsExport_IdSpecified to tell them apart.
                Return Me.animalExternalLabsExport_IdField
            End Get
            Set
                ' Setting the Id leaves the Specified flag untouched. For example, setting 42
                ' while the flag stays False serializes with no Id element at all, so callers must
                ' also set AnimalExternalLabsExport_IdSpecified to True.
                Me.animalExternalLabsExport_IdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AnimalExternalLabsExport_IdSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. The serializer links it to the
                ' Id only by the name pattern of property name plus Specified, so renaming either
                ' half breaks the link without any error.
                Return Me.animalExternalLabsExport_IdFieldSpecified
            End Get
            Set
                ' Setting False after a value was read suppresses that element on re-serialization
                ' without clearing the stored Id.
                Me.animalExternalLabsExport_IdFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportSchema")>  _
    Public Class AnimalExport
        
        ''' <summary>
        ''' Top of the animal export tree, anonymous in the AnimalExportSchema namespace that it
        ''' shares with AnimalExportAnimal and AnimalExportAnimalHistory. Because the array property
        ''' carries XmlElement rather than XmlArray, its animals are written as repeated Animal
        ''' elements placed directly inside this element with no wrapping list element. When the
        ''' array is Nothing, no Animal element is written.
        ''' </summary>
        Private animalField() As AnimalExportAnimal
        
        ''' <summary>
        ''' User, SecurityToken, ReturnCode and ReturnMessage serialize as XML attributes of this
        ''' element, not as child elements; an attribute whose value is Nothing is left out.
        ''' </summary>
        Private userField As String
        
        ''' <summary>
        ''' SecurityToken is stored exactly as assigned and written as an attribute value, with only
        ''' the serializer's standard XML escaping applied.
        ''' </summary>
        Private securityTokenField As String
        
        ''' <summary>
        ''' ReturnCode and ReturnMessage are ordinary read/write attributes like User. The class
        ''' itself never assigns them, so they carry only what the caller or a deserialized document
        ''' put there.
        ''' </summary>
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>  _
        Public Property Animal() As AnimalExportAnimal()
            Get
                ' Returns the stored array instance itself, not a copy, so callers that change its
                ' elements change this object's contents.
                Return Me.animalField
            End Get
            Set
                ' Stores the caller's array by reference, so later edits to that array show up
                ' here and in the next serialization. Because a VB array has a fixed length,
                ' adding an animal means building a new array and assigning it here.
                Me.animalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                ' Assigning Nothing drops the User attribute from the next output; when reading, a
                ' missing attribute leaves the property at Nothing.
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportSchema")>  _
    Public Class AnimalExportAnimal
        
        ''' <summary>
        ''' One Animal entry under AnimalExport. It holds many string codes and identifiers,
        ''' twenty-two value-typed members (dates, Booleans, one Integer and one Decimal), and two
        ''' child arrays, History and Risk. Twenty-one of the value-typed members have Specified
        ''' flags, and each flag works independently of the others.
        ''' </summary>
        Private aNTP_CDEField As String
        
        ''' <summary>
        ''' CDE and the other code strings in this class accept any text. The class applies no
        ''' code-list or format check, so validity is left to whoever fills or reads the object.
        ''' </summary>
        Private cDEField As String
        
        Private mACT_CDEField As String
        
        ''' <summary>
        ''' MRK_CDG and MRK_NBR are separate strings; neither is derived from the other or kept in
        ''' step with it.
        ''' </summary>
        Private mRK_CDGField As String
        
        Private mRK_NBRField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private cDE_MHRField As String
        
        Private cDE_MHR_GTCField As String
        
        Private bLST_CDEField As String
        
        Private tUBR_CDEField As String
        
        Private bLO_STA_CMNField As String
        
        Private aNSB_CDEField As String
        
        Private aNRC_CDEField As String
        
        Private aNRT_CDEField As String
        
        Private aSRV_CDEField As String
        
        Private gNDR_CDEField As String
        
        Private hRTP_CDEField As String
        
        ''' <summary>
        ''' Date fields default to DateTime.MinValue, 0001-01-01 00:00:00, because no constructor
        ''' sets them. The paired Specified flag defaults to False, so the element is omitted and
        ''' MinValue never reaches the output unless the flag is turned on.
        ''' </summary>
        Private bTH_DTEField As Date
        
        ''' <summary>
        ''' False means write nothing and, after reading, means the element was absent from the
        ''' document.
        ''' </summary>
        Private bTH_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' IMO_DTE, EPO_DTE, PUR_DTE and DTH_DTE repeat the BTH_DTE pairing. Each flag guards only
        ''' its own date, so turning one on never exposes another.
        ''' </summary>
        Private iMO_DTEField As Date
        
        Private iMO_DTEFieldSpecified As Boolean
        
        Private ePO_DTEField As Date
        
        Private ePO_DTEFieldSpecified As Boolean
        
        Private pUR_DTEField As Date
        
        Private pUR_DTEFieldSpecified As Boolean
        
        Private dTH_DTEField As Date
        
        Private dTH_DTEFieldSpecified As Boolean
        
        Private pRUN_REF_NBRField As String
        
        Private eXT_GRP_NBRField As String
        
        Private eXT_SGP_NBRField As String
        
        ''' <summary>
        ''' FCLT_CDE_BTH and FCLT_CDE_END are separate fields from FCLT_CDE and are neither derived
        ''' from it nor kept in step with it; each is set and serialized on its own.
        ''' </summary>
        Private fCLT_CDE_BTHField As String
        
        Private fCLT_CDE_ENDField As String
        
        Private oRI_NBRField As String
        
        Private cRF_NBRField As String
        
        ''' <summary>
        ''' CTRY_CDE_IMO and CTRY_CDE_EPO are strings without Specified flags, unlike IMO_DTE and
        ''' EPO_DTE, so they are left out only when Nothing. Nothing links them to those dates, so
        ''' one can be present without the other.
        ''' </summary>
        Private cTRY_CDE_IMOField As String
        
        Private cTRY_CDE_EPOField As String
        
        ''' <summary>
        ''' Boolean members need a Specified companion because False is both the default and a
        ''' legitimate value. With the flag True, a False value is written as the element text
        ''' false; with the flag False, the element is skipped entirely.
        ''' </summary>
        Private dNA_ANA_FLGField As Boolean
        
        Private dNA_ANA_FLGFieldSpecified As Boolean
        
        Private dNA_ANA_REF_NBRField As String
        
        ''' <summary>
        ''' DNA_SMP_FLG and VGN_FLG follow the same pairing. Reading a document whose element holds
        ''' false sets the flag True and the value False, which is how an explicit false is told
        ''' apart from an absent element.
        ''' </summary>
        Private dNA_SMP_FLGField As Boolean
        
        Private dNA_SMP_FLGFieldSpecified As Boolean
        
        Private dNAQ_CDEField As String
        
        Private vGN_FLGField As Boolean
        
        Private vGN_FLGFieldSpecified As Boolean
        
        ''' <summary>
        ''' PPT_VRS_NBR is an Integer here but a String in AnimalExportAnimalHistory, so copying
        ''' between the two needs a conversion that fails on non-numeric text. Here the value is
        ''' also written only when PPT_VRS_NBRSpecified is True.
        ''' </summary>
        Private pPT_VRS_NBRField As Integer
        
        ''' <summary>
        ''' With this flag True and PPT_VRS_NBR left unset, the element is written with the text 0,
        ''' so a value must be assigned before the flag is turned on or 0 goes out.
        ''' </summary>
        Private pPT_VRS_NBRFieldSpecified As Boolean
        
        Private pPPR_CDEField As String
        
        ''' <summary>
        ''' ANPP_PNT_DTE sits between two strings but is handled like the other dates: it is written
        ''' only while ANPP_PNT_DTESpecified is True.
        ''' </summary>
        Private aNPP_PNT_DTEField As Date
        
        Private aNPP_PNT_DTEFieldSpecified As Boolean
        
        Private vRV_FLGField As Boolean
        
        Private vRV_FLGFieldSpecified As Boolean
        
        Private vRV_IND_CRD_FLGField As Boolean
        
        Private vRV_IND_CRD_FLGFieldSpecified As Boolean
        
        ''' <summary>
        ''' ABSP_CDE_BAG, ANPR_CDE_BAG and AMQL_CDE_BAG are ordinary strings like the rest; the
        ''' suffix has no effect on how the serializer treats them.
        ''' </summary>
        Private aBFY_CDEField As String
        
        Private aBSP_CDE_BAGField As String
        
        Private aDSP_CDEField As String
        
        Private aNCP_CDEField As String
        
        Private nRS_MHR_FLGField As Boolean
        
        Private nRS_MHR_FLGFieldSpecified As Boolean
        
        Private aNPR_CDE_BAGField As String
        
        Private aMQL_CDE_BAGField As String
        
        ''' <summary>
        ''' VRV_IDN_CRD_FLG and VRV_IND_CRD_FLG differ only in letter order but are separate fields,
        ''' separate flags and separate XML elements. The serializer matches element names exactly,
        ''' so filling in the wrong one leaves the other absent.
        ''' </summary>
        Private vRV_IDN_CRD_FLGField As Boolean
        
        Private vRV_IDN_CRD_FLGFieldSpecified As Boolean
        
        Private aNVS_CDEField As String
        
        Private aNVN_CDEField As String
        
        Private vRV_NAMField As String
        
        ''' <summary>
        ''' BTH_WGH is a Decimal, so it keeps exact decimal digits. The serializer writes it in
        ''' culture-invariant form, for example 12.5 as 12.5 whatever the machine's locale, and only
        ''' when BTH_WGHSpecified is True.
        ''' </summary>
        Private bTH_WGHField As Decimal
        
        Private bTH_WGHFieldSpecified As Boolean
        
        ''' <summary>
        ''' FRT_DLV_DTE, LST_DLV_DTE, FRT_MLK_DTE and FRT_NUR_DTE each carry their own flag. The
        ''' class compares none of these dates with another, so any combination is stored and
        ''' written as given.
        ''' </summary>
        Private fRT_DLV_DTEField As Date
        
        Private fRT_DLV_DTEFieldSpecified As Boolean
        
        Private lST_DLV_DTEField As Date
        
        Private lST_DLV_DTEFieldSpecified As Boolean
        
        Private fRT_MLK_DTEField As Date
        
        Private fRT_MLK_DTEFieldSpecified As Boolean
        
        Private fRT_NUR_DTEField As Date
        
        Private fRT_NUR_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' LST_UPD_DTE is not refreshed by any setter in this class; like every other field, it
        ''' changes only when assigned directly.
        ''' </summary>
        Private lST_UPD_DTEField As Date
        
        Private lST_UPD_DTEFieldSpecified As Boolean
        
        Private tUST_CDEField As String
        
        Private dPR_DTEField As Date
        
        Private dPR_DTEFieldSpecified As Boolean
        
        Private bVD_CERT_CDEField As String
        
        ''' <summary>
        ''' USR_CRE and USR_UPD are plain strings; they are not filled in automatically when the
        ''' object is created or changed.
        ''' </summary>
        Private uSR_CREField As String
        
        ''' <summary>
        ''' USR_CRE_DTE is the only value-typed member of this class without a Specified companion,
        ''' so the serializer always writes it. An object whose USR_CRE_DTE was never set emits
        ''' 0001-01-01T00:00:00. Reading a document without the element leaves it at that same
        ''' MinValue, so the two cases look alike.
        ''' </summary>
        Private uSR_CRE_DTEField As Date
        
        Private uSR_UPDField As String
        
        ''' <summary>
        ''' History entries are serialized as repeated History elements directly inside this Animal
        ''' element, and Nothing writes none. The array is held by reference, as Animal is in
        ''' AnimalExport.
        ''' </summary>
        Private historyField() As AnimalExportAnimalHistory
        
        ''' <summary>
        ''' Risk entries follow the same repeated-element pattern under the element name Risk.
        ''' </summary>
        Private riskField() As AnimalExportAnimalRisk
        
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
        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MACT_CDE() As String
            Get
                Return Me.mACT_CDEField
            End Get
            Set
                Me.mACT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MRK_CDG() As String
            Get
                Return Me.mRK_CDGField
            End Get
            Set
                Me.mRK_CDGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MRK_NBR() As String
            Get
                Return Me.mRK_NBRField
            End Get
            Set
                Me.mRK_NBRField = value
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
        Public Property CDE_MHR() As String
            Get
                Return Me.cDE_MHRField
            End Get
            Set
                Me.cDE_MHRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CDE_MHR_GTC() As String
            Get
                Return Me.cDE_MHR_GTCField
            End Get
            Set
                Me.cDE_MHR_GTCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BLST_CDE() As String
            Get
                Return Me.bLST_CDEField
            End Get
            Set
                Me.bLST_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TUBR_CDE() As String
            Get
                Return Me.tUBR_CDEField
            End Get
            Set
                Me.tUBR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BLO_STA_CMN() As String
            Get
                Return Me.bLO_STA_CMNField
            End Get
            Set
                Me.bLO_STA_CMNField = value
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
        Public Property ANRC_CDE() As String
            Get
                Return Me.aNRC_CDEField
            End Get
            Set
                Me.aNRC_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANRT_CDE() As String
            Get
                Return Me.aNRT_CDEField
            End Get
            Set
                Me.aNRT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ASRV_CDE() As String
            Get
                Return Me.aSRV_CDEField
            End Get
            Set
                Me.aSRV_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GNDR_CDE() As String
            Get
                Return Me.gNDR_CDEField
            End Get
            Set
                Me.gNDR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HRTP_CDE() As String
            Get
                Return Me.hRTP_CDEField
            End Get
            Set
                Me.hRTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BTH_DTE() As Date
            Get
                Return Me.bTH_DTEField
            End Get
            Set
                ' Setting a date keeps its time part. With no DataType on the property, the
                ' serializer writes a full dateTime value, so the time of day goes out too, not
                ' just the calendar date.
                Me.bTH_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BTH_DTESpecified() As Boolean
            Get
                Return Me.bTH_DTEFieldSpecified
            End Get
            Set
                ' Turning this flag on is what makes BTH_DTE appear in the output. For example,
                ' BTH_DTE set with the flag left False gives no element, while the flag set True
                ' with BTH_DTE never assigned writes 0001-01-01T00:00:00.
                Me.bTH_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IMO_DTE() As Date
            Get
                Return Me.iMO_DTEField
            End Get
            Set
                Me.iMO_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IMO_DTESpecified() As Boolean
            Get
                Return Me.iMO_DTEFieldSpecified
            End Get
            Set
                Me.iMO_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EPO_DTE() As Date
            Get
                Return Me.ePO_DTEField
            End Get
            Set
                Me.ePO_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EPO_DTESpecified() As Boolean
            Get
                Return Me.ePO_DTEFieldSpecified
            End Get
            Set
                Me.ePO_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PUR_DTE() As Date
            Get
                Return Me.pUR_DTEField
            End Get
            Set
                Me.pUR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PUR_DTESpecified() As Boolean
            Get
                Return Me.pUR_DTEFieldSpecified
            End Get
            Set
                Me.pUR_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTH_DTE() As Date
            Get
                Return Me.dTH_DTEField
            End Get
            Set
                Me.dTH_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTH_DTESpecified() As Boolean
            Get
                Return Me.dTH_DTEFieldSpecified
            End Get
            Set
                Me.dTH_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRUN_REF_NBR() As String
            Get
                Return Me.pRUN_REF_NBRField
            End Get
            Set
                Me.pRUN_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EXT_GRP_NBR() As String
            Get
                Return Me.eXT_GRP_NBRField
            End Get
            Set
                Me.eXT_GRP_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EXT_SGP_NBR() As String
            Get
                Return Me.eXT_SGP_NBRField
            End Get
            Set
                Me.eXT_SGP_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FCLT_CDE_BTH() As String
            Get
                Return Me.fCLT_CDE_BTHField
            End Get
            Set
                Me.fCLT_CDE_BTHField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FCLT_CDE_END() As String
            Get
                Return Me.fCLT_CDE_ENDField
            End Get
            Set
                Me.fCLT_CDE_ENDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ORI_NBR() As String
            Get
                Return Me.oRI_NBRField
            End Get
            Set
                Me.oRI_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CRF_NBR() As String
            Get
                Return Me.cRF_NBRField
            End Get
            Set
                Me.cRF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTRY_CDE_IMO() As String
            Get
                Return Me.cTRY_CDE_IMOField
            End Get
            Set
                Me.cTRY_CDE_IMOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTRY_CDE_EPO() As String
            Get
                Return Me.cTRY_CDE_EPOField
            End Get
            Set
                Me.cTRY_CDE_EPOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DNA_ANA_FLG() As Boolean
            Get
                Return Me.dNA_ANA_FLGField
            End Get
            Set
                ' Storing False here does not clear DNA_ANA_FLGSpecified; if that flag is True,
                ' the element is still written, with the text false.
                Me.dNA_ANA_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DNA_ANA_FLGSpecified() As Boolean
            Get
                Return Me.dNA_ANA_FLGFieldSpecified
            End Get
            Set
                Me.dNA_ANA_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DNA_ANA_REF_NBR() As String
            Get
                Return Me.dNA_ANA_REF_NBRField
            End Get
            Set
                Me.dNA_ANA_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DNA_SMP_FLG() As Boolean
            Get
                Return Me.dNA_SMP_FLGField
            End Get
            Set
                Me.dNA_SMP_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DNA_SMP_FLGSpecified() As Boolean
            Get
                Return Me.dNA_SMP_FLGFieldSpecified
            End Get
            Set
                Me.dNA_SMP_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DNAQ_CDE() As String
            Get
                Return Me.dNAQ_CDEField
            End Get
            Set
                Me.dNAQ_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VGN_FLG() As Boolean
            Get
                Return Me.vGN_FLGField
            End Get
            Set
                Me.vGN_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VGN_FLGSpecified() As Boolean
            Get
                Return Me.vGN_FLGFieldSpecified
            End Get
            Set
                Me.vGN_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PPT_VRS_NBR() As Integer
            Get
                Return Me.pPT_VRS_NBRField
            End Get
            Set
                Me.pPT_VRS_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PPT_VRS_NBRSpecified() As Boolean
            Get
                Return Me.pPT_VRS_NBRFieldSpecified
            End Get
            Set
                Me.pPT_VRS_NBRFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PPPR_CDE() As String
            Get
                Return Me.pPPR_CDEField
            End Get
            Set
                Me.pPPR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANPP_PNT_DTE() As Date
            Get
                Return Me.aNPP_PNT_DTEField
            End Get
            Set
                Me.aNPP_PNT_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANPP_PNT_DTESpecified() As Boolean
            Get
                Return Me.aNPP_PNT_DTEFieldSpecified
            End Get
            Set
                Me.aNPP_PNT_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VRV_FLG() As Boolean
            Get
                Return Me.vRV_FLGField
            End Get
            Set
                Me.vRV_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VRV_FLGSpecified() As Boolean
            Get
                Return Me.vRV_FLGFieldSpecified
            End Get
            Set
                Me.vRV_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VRV_IND_CRD_FLG() As Boolean
            Get
                Return Me.vRV_IND_CRD_FLGField
            End Get
            Set
                Me.vRV_IND_CRD_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VRV_IND_CRD_FLGSpecified() As Boolean
            Get
                Return Me.vRV_IND_CRD_FLGFieldSpecified
            End Get
            Set
                Me.vRV_IND_CRD_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ABFY_CDE() As String
            Get
                Return Me.aBFY_CDEField
            End Get
            Set
                Me.aBFY_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ABSP_CDE_BAG() As String
            Get
                Return Me.aBSP_CDE_BAGField
            End Get
            Set
                Me.aBSP_CDE_BAGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ADSP_CDE() As String
            Get
                Return Me.aDSP_CDEField
            End Get
            Set
                Me.aDSP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANCP_CDE() As String
            Get
                Return Me.aNCP_CDEField
            End Get
            Set
                Me.aNCP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NRS_MHR_FLG() As Boolean
            Get
                Return Me.nRS_MHR_FLGField
            End Get
            Set
                Me.nRS_MHR_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NRS_MHR_FLGSpecified() As Boolean
            Get
                Return Me.nRS_MHR_FLGFieldSpecified
            End Get
            Set
                Me.nRS_MHR_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANPR_CDE_BAG() As String
            Get
                Return Me.aNPR_CDE_BAGField
            End Get
            Set
                Me.aNPR_CDE_BAGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AMQL_CDE_BAG() As String
            Get
                Return Me.aMQL_CDE_BAGField
            End Get
            Set
                Me.aMQL_CDE_BAGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VRV_IDN_CRD_FLG() As Boolean
            Get
                Return Me.vRV_IDN_CRD_FLGField
            End Get
            Set
                Me.vRV_IDN_CRD_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VRV_IDN_CRD_FLGSpecified() As Boolean
            Get
                Return Me.vRV_IDN_CRD_FLGFieldSpecified
            End Get
            Set
                Me.vRV_IDN_CRD_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANVS_CDE() As String
            Get
                Return Me.aNVS_CDEField
            End Get
            Set
                Me.aNVS_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANVN_CDE() As String
            Get
                Return Me.aNVN_CDEField
            End Get
            Set
                Me.aNVN_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VRV_NAM() As String
            Get
                Return Me.vRV_NAMField
            End Get
            Set
                Me.vRV_NAMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BTH_WGH() As Decimal
            Get
                Return Me.bTH_WGHField
            End Get
            Set
                ' Any Decimal is stored as given and its scale is kept, so 12.50 is written as
                ' 12.50 and 12.5 as 12.5.
                Me.bTH_WGHField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BTH_WGHSpecified() As Boolean
            Get
                Return Me.bTH_WGHFieldSpecified
            End Get
            Set
                Me.bTH_WGHFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FRT_DLV_DTE() As Date
            Get
                Return Me.fRT_DLV_DTEField
            End Get
            Set
                Me.fRT_DLV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FRT_DLV_DTESpecified() As Boolean
            Get
                Return Me.fRT_DLV_DTEFieldSpecified
            End Get
            Set
                Me.fRT_DLV_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LST_DLV_DTE() As Date
            Get
                Return Me.lST_DLV_DTEField
            End Get
            Set
                Me.lST_DLV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LST_DLV_DTESpecified() As Boolean
            Get
                Return Me.lST_DLV_DTEFieldSpecified
            End Get
            Set
                Me.lST_DLV_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FRT_MLK_DTE() As Date
            Get
                Return Me.fRT_MLK_DTEField
            End Get
            Set
                Me.fRT_MLK_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FRT_MLK_DTESpecified() As Boolean
            Get
                Return Me.fRT_MLK_DTEFieldSpecified
            End Get
            Set
                Me.fRT_MLK_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FRT_NUR_DTE() As Date
            Get
                Return Me.fRT_NUR_DTEField
            End Get
            Set
                Me.fRT_NUR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FRT_NUR_DTESpecified() As Boolean
            Get
                Return Me.fRT_NUR_DTEFieldSpecified
            End Get
            Set
                Me.fRT_NUR_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LST_UPD_DTE() As Date
            Get
                Return Me.lST_UPD_DTEField
            End Get
            Set
                Me.lST_UPD_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LST_UPD_DTESpecified() As Boolean
            Get
                Return Me.lST_UPD_DTEFieldSpecified
            End Get
            Set
                Me.lST_UPD_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TUST_CDE() As String
            Get
                Return Me.tUST_CDEField
            End Get
            Set
                Me.tUST_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DPR_DTE() As Date
            Get
                Return Me.dPR_DTEField
            End Get
            Set
                Me.dPR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DPR_DTESpecified() As Boolean
            Get
                Return Me.dPR_DTEFieldSpecified
            End Get
            Set
                Me.dPR_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BVD_CERT_CDE() As String
            Get
                Return Me.bVD_CERT_CDEField
            End Get
            Set
                Me.bVD_CERT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property USR_CRE() As String
            Get
                Return Me.uSR_CREField
            End Get
            Set
                Me.uSR_CREField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property USR_CRE_DTE() As Date
            Get
                Return Me.uSR_CRE_DTEField
            End Get
            Set
                ' Assigning here is the only way to move USR_CRE_DTE off its default, and whatever
                ' value it holds is written, because no flag can suppress it.
                Me.uSR_CRE_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property USR_UPD() As String
            Get
                Return Me.uSR_UPDField
            End Get
            Set
                Me.uSR_UPDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("History")>  _
        Public Property History() As AnimalExportAnimalHistory()
            Get
                Return Me.historyField
            End Get
            Set
                ' An empty array and Nothing both produce no History elements on output, so the
                ' two cannot be told apart once written.
                Me.historyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Risk")>  _
        Public Property Risk() As AnimalExportAnimalRisk()
            Get
                Return Me.riskField
            End Get
            Set
                ' Stores the Risk array by reference, so edits the caller makes to its elements
                ' afterwards also change what this animal serializes.
                Me.riskField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportSchema")>  _
    Public Class AnimalExportAnimalHistory
        
        ''' <summary>
        ''' One History entry of an animal, in the same AnimalExportSchema namespace. It holds
        ''' twenty-five string fields and a single date, DTE_FRM, with its Specified flag. Strings
        ''' need no flag because Nothing already means absent, so DTE_FRM is the only member whose
        ''' presence depends on a separate flag.
        ''' </summary>
        Private vTY_CDEField As String
        
        Private vTY_NAMField As String
        
        Private rSP_CDEField As String
        
        Private rSP_NAMField As String
        
        ''' <summary>
        ''' RSP_STR, RSP_NBR, RSP_ZIP, RSP_CTY, RSP_MCP and RSP_CTRY_CDE are independent strings.
        ''' None is checked against another, so any subset may be present.
        ''' </summary>
        Private rSP_STRField As String
        
        Private rSP_NBRField As String
        
        Private rSP_ZIPField As String
        
        Private rSP_CTYField As String
        
        Private rSP_MCPField As String
        
        Private rSP_CTRY_CDEField As String
        
        ''' <summary>
        ''' BLST_CDE, BLO_STA_CMN, TUST_CDE, TUBR_CDE and SNUN_CDE share names with fields of
        ''' AnimalExportAnimal but are independent copies. No code links them, so they can hold
        ''' different values, and XmlSerializer writes each under its own parent element.
        ''' </summary>
        Private bLST_CDEField As String
        
        Private bLO_STA_CMNField As String
        
        Private rIQU_CDEField As String
        
        Private rIQR_CDEField As String
        
        Private rSK_QAL_CMNField As String
        
        ''' <summary>
        ''' PPT_VRS_NBR is a String here but an Integer on AnimalExportAnimal. As a string it needs
        ''' no Specified flag, and any text, numeric or not, is accepted and written as given.
        ''' </summary>
        Private pPT_VRS_NBRField As String
        
        Private pPR_CDEField As String
        
        Private pBST_CDEField As String
        
        Private pPT_BLO_STA_CMNField As String
        
        Private pBRS_CDEField As String
        
        Private tUST_CDEField As String
        
        Private tUBR_CDEField As String
        
        ''' <summary>
        ''' DTE_FRM is the only value-typed member of this class. With DTE_FRMSpecified False, its
        ''' element is omitted and the stored date is ignored.
        ''' </summary>
        Private dTE_FRMField As Date
        
        ''' <summary>
        ''' Starts False, so a new History entry carries no DTE_FRM element until this is set True.
        ''' </summary>
        Private dTE_FRMFieldSpecified As Boolean
        
        Private pRU_REF_NBRField As String
        
        Private pRC_REF_NBRField As String
        
        Private sNUN_CDEField As String
        
        '''<remarks/>
        Public Property VTY_CDE() As String
            Get
                Return Me.vTY_CDEField
            End Get
            Set
                Me.vTY_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VTY_NAM() As String
            Get
                Return Me.vTY_NAMField
            End Get
            Set
                Me.vTY_NAMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_CDE() As String
            Get
                Return Me.rSP_CDEField
            End Get
            Set
                Me.rSP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_NAM() As String
            Get
                Return Me.rSP_NAMField
            End Get
            Set
                Me.rSP_NAMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_STR() As String
            Get
                Return Me.rSP_STRField
            End Get
            Set
                Me.rSP_STRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_NBR() As String
            Get
                Return Me.rSP_NBRField
            End Get
            Set
                Me.rSP_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_ZIP() As String
            Get
                Return Me.rSP_ZIPField
            End Get
            Set
                Me.rSP_ZIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_CTY() As String
            Get
                Return Me.rSP_CTYField
            End Get
            Set
                Me.rSP_CTYField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_MCP() As String
            Get
                Return Me.rSP_MCPField
            End Get
            Set
                Me.rSP_MCPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSP_CTRY_CDE() As String
            Get
                Return Me.rSP_CTRY_CDEField
            End Get
            Set
                Me.rSP_CTRY_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BLST_CDE() As String
            Get
                Return Me.bLST_CDEField
            End Get
            Set
                Me.bLST_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BLO_STA_CMN() As String
            Get
                Return Me.bLO_STA_CMNField
            End Get
            Set
                Me.bLO_STA_CMNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RIQU_CDE() As String
            Get
                Return Me.rIQU_CDEField
            End Get
            Set
                Me.rIQU_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RIQR_CDE() As String
            Get
                Return Me.rIQR_CDEField
            End Get
            Set
                Me.rIQR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RSK_QAL_CMN() As String
            Get
                Return Me.rSK_QAL_CMNField
            End Get
            Set
                Me.rSK_QAL_CMNField = value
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
        Public Property PPR_CDE() As String
            Get
                Return Me.pPR_CDEField
            End Get
            Set
                Me.pPR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PBST_CDE() As String
            Get
                Return Me.pBST_CDEField
            End Get
            Set
                Me.pBST_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PPT_BLO_STA_CMN() As String
            Get
                Return Me.pPT_BLO_STA_CMNField
            End Get
            Set
                Me.pPT_BLO_STA_CMNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PBRS_CDE() As String
            Get
                Return Me.pBRS_CDEField
            End Get
            Set
                Me.pBRS_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TUST_CDE() As String
            Get
                Return Me.tUST_CDEField
            End Get
            Set
                Me.tUST_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TUBR_CDE() As String
            Get
                Return Me.tUBR_CDEField
            End Get
            Set
                Me.tUBR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                ' After reading from XML, DTE_FRM holds a parsed date only if DTE_FRMSpecified
                ' came back True; otherwise it stays at DateTime.MinValue.
                Me.dTE_FRMField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_FRMSpecified() As Boolean
            Get
                Return Me.dTE_FRMFieldSpecified
            End Get
            Set
                Me.dTE_FRMFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRU_REF_NBR() As String
            Get
                ' PRU_REF_NBR and PRC_REF_NBR differ by one letter but are separate elements. The
                ' serializer matches names exactly, so a value put in the wrong one goes out under
                ' the other element name.
                Return Me.pRU_REF_NBRField
            End Get
            Set
                Me.pRU_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRC_REF_NBR() As String
            Get
                Return Me.pRC_REF_NBRField
            End Get
            Set
                Me.pRC_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                ' Like every setter in these classes, this one stores the value with no side
                ' effects; no other field, flag or parent object is updated.
                Me.sNUN_CDEField = value
            End Set
        End Property
    End Class
    
End Namespace
