' Defines the data shapes that XmlSerializer maps to and from an animal-overview export message in
' a fixed XML namespace. The outer type carries four string attributes and a list of animal
' records. Each animal record is a flat bag of strings, dates, flags, an integer and a decimal,
' and each is written as a child element. Every value-typed member is paired with a Boolean
' Specified member. The serializer reads that member by naming convention to decide whether the
' element is present at all. Setters only store values, so a caller filling a record must set each
' Specified flag itself for its value to appear in the output.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

''' <summary>
''' DebuggerStepThrough makes the debugger step over these accessors, and DesignerCategory("code")
''' opens the class in code view rather than a designer. AnonymousType:=True with the namespace
''' makes the serializer treat the type as declared inline in the schema, so no separate type name
''' is emitted and the root and its children are qualified by that namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalOverviewExportSch"& _ 
    "ema")>  _
Public Class AnimalOverviewExport
    
    ''' <summary>
    ''' Holds the animal records in the order they are written. A Nothing or zero-length array
    ''' produces no Animal elements.
    ''' </summary>
    Private animalField() As AnimalOverviewExportAnimal
    
    ''' <summary>
    ''' Backs the User attribute. Like the other three attribute fields it is plain text with no
    ''' format check, and a Nothing value leaves the attribute out of the serialized root.
    ''' </summary>
    Private userField As String
    
    Private securityTokenField As String
    
    Private returnCodeField As String
    
    Private returnMessageField As String
    
    ''' <summary>
    ''' Because the XmlElement attribute sits on an array, each item becomes a sibling Animal
    ''' element directly under the root, with no wrapper element. Three records give three
    ''' consecutive Animal elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Animal")>  _
    Public Property Animal() As AnimalOverviewExportAnimal()
        Get
            Return Me.animalField
        End Get
        Set
            Me.animalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute maps this property to an attribute of the root element named User rather than
    ''' to a child element. Renaming the property renames the attribute, because no explicit name is
    ''' given.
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
    ''' Also serialized as a root attribute under its property name. The value is passed through as
    ''' an unchanged string, with no encoding or validation here.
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
    ''' Held as a string, so any text in the incoming attribute deserializes without a numeric
    ''' conversion failure. Callers comparing codes must compare text.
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
    ''' Root attribute carrying free text. Characters that are special in XML are escaped by the
    ''' serializer when written and unescaped when read.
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
''' One animal record. Every public property without an XmlIgnore mark is written as a child element
''' named exactly as the property, in the namespace given here. Changing a property name or its case
''' therefore changes the XML contract.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalOverviewExportSch"& _ 
    "ema")>  _
Public Class AnimalOverviewExportAnimal
    
    ''' <summary>
    ''' String fields need no Specified partner, because Nothing already means absent: a Nothing
    ''' value omits the element. An empty string still writes an empty element.
    ''' </summary>
    Private aNTP_CDEField As String
    
    Private cDEField As String
    
    Private mACT_CDEField As String
    
    Private mRK_CDGField As String
    
    Private mRK_NBRField As String
    
    Private fCLT_CDEField As String
    
    Private sNUN_CDEField As String
    
    Private cDE_MHRField As String
    
    Private cDE_MHR_GTCField As String
    
    Private bLST_CDEField As String
    
    Private tUBR_CDEField As String
    
    Private aNSB_CDEField As String
    
    Private aNRC_CDEField As String
    
    Private aNRT_CDEField As String
    
    Private aSRV_CDEField As String
    
    Private gNDR_CDEField As String
    
    Private hRTP_CDEField As String
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing. Presence is therefore tracked by the matching
    ''' Specified field below, and this field alone never decides whether the element is written.
    ''' </summary>
    Private bTH_DTEField As Date
    
    ''' <summary>
    ''' When False, the serializer skips BTH_DTE on output even if a date was assigned. On input it
    ''' becomes True when the element is read.
    ''' </summary>
    Private bTH_DTEFieldSpecified As Boolean
    
    Private dTH_DTEField As Date
    
    Private dTH_DTEFieldSpecified As Boolean
    
    Private pRUN_REF_NBRField As String
    
    Private eXT_GRP_NBRField As String
    
    Private eXT_SGP_NBRField As String
    
    Private fCLT_CDE_BTHField As String
    
    Private fCLT_CDE_ENDField As String
    
    Private cTRY_CDE_IMOField As String
    
    Private cTRY_CDE_EPOField As String
    
    ''' <summary>
    ''' For flags the Specified partner is what separates an explicit false from no value. Without
    ''' it, every unset flag would be written as false.
    ''' </summary>
    Private dNA_ANA_FLGField As Boolean
    
    Private dNA_ANA_FLGFieldSpecified As Boolean
    
    Private vGN_FLGField As Boolean
    
    Private vGN_FLGFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer payload paired with a Specified field, so an absent element and an explicit 0 stay
    ''' distinguishable.
    ''' </summary>
    Private pPT_VRS_NBRField As Integer
    
    Private pPT_VRS_NBRFieldSpecified As Boolean
    
    Private pPPR_CDEField As String
    
    Private vRV_FLGField As Boolean
    
    Private vRV_FLGFieldSpecified As Boolean
    
    Private aBFY_CDEField As String
    
    Private aBSP_CDE_BAGField As String
    
    Private aDSP_CDEField As String
    
    Private aNCP_CDEField As String
    
    Private nRS_MHR_FLGField As Boolean
    
    Private nRS_MHR_FLGFieldSpecified As Boolean
    
    Private aNPR_CDE_BAGField As String
    
    Private aMQL_CDEField As String
    
    Private vRV_IDN_CRD_FLGField As Boolean
    
    Private vRV_IDN_CRD_FLGFieldSpecified As Boolean
    
    Private aNVS_CDEField As String
    
    Private aNVN_CDEField As String
    
    Private vRV_NAMField As String
    
    ''' <summary>
    ''' Decimal payload. Like the other value-typed members, it is written only when its Specified
    ''' partner is True.
    ''' </summary>
    Private bTH_WGHField As Decimal
    
    Private bTH_WGHFieldSpecified As Boolean
    
    Private lST_UPD_DTEField As Date
    
    Private lST_UPD_DTEFieldSpecified As Boolean
    
    Private bLO_STA_CMNField As String
    
    Private iMO_DTEField As Date
    
    Private iMO_DTEFieldSpecified As Boolean
    
    Private ePO_DTEField As Date
    
    Private ePO_DTEFieldSpecified As Boolean
    
    Private pUR_DTEField As Date
    
    Private pUR_DTEFieldSpecified As Boolean
    
    Private oRI_NBRField As String
    
    Private cRF_NBRField As String
    
    Private dNA_ANA_REF_NBRField As String
    
    Private dNA_SMP_FLGField As Boolean
    
    Private dNA_SMP_FLGFieldSpecified As Boolean
    
    Private dNAQ_CDEField As String
    
    Private aNPP_PNT_DTEField As Date
    
    Private aNPP_PNT_DTEFieldSpecified As Boolean
    
    Private fRT_DLV_DTEField As Date
    
    Private fRT_DLV_DTEFieldSpecified As Boolean
    
    Private lST_DLV_DTEField As Date
    
    Private lST_DLV_DTEFieldSpecified As Boolean
    
    Private fRT_MLK_DTEField As Date
    
    Private fRT_MLK_DTEFieldSpecified As Boolean
    
    Private fRT_NUR_DTEField As Date
    
    Private fRT_NUR_DTEFieldSpecified As Boolean
    
    Private tUST_CDEField As String
    
    ''' <summary>
    ''' The first of many string element properties. The getter and setter only move the value in
    ''' and out of the backing field, so any length or code list is enforced by whatever consumes
    ''' the XML, not here.
    ''' </summary>
    Public Property ANTP_CDE() As String
        Get
            Return Me.aNTP_CDEField
        End Get
        Set
            Me.aNTP_CDEField = value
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
    
    Public Property MACT_CDE() As String
        Get
            Return Me.mACT_CDEField
        End Get
        Set
            Me.mACT_CDEField = value
        End Set
    End Property
    
    Public Property MRK_CDG() As String
        Get
            Return Me.mRK_CDGField
        End Get
        Set
            Me.mRK_CDGField = value
        End Set
    End Property
    
    Public Property MRK_NBR() As String
        Get
            Return Me.mRK_NBRField
        End Get
        Set
            Me.mRK_NBRField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shares a name prefix with FCLT_CDE_BTH and FCLT_CDE_END further down, but all three are
    ''' independent fields with no link kept between them.
    ''' </summary>
    Public Property FCLT_CDE() As String
        Get
            Return Me.fCLT_CDEField
        End Get
        Set
            Me.fCLT_CDEField = value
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
    
    Public Property CDE_MHR() As String
        Get
            Return Me.cDE_MHRField
        End Get
        Set
            Me.cDE_MHRField = value
        End Set
    End Property
    
    Public Property CDE_MHR_GTC() As String
        Get
            Return Me.cDE_MHR_GTCField
        End Get
        Set
            Me.cDE_MHR_GTCField = value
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
    
    Public Property TUBR_CDE() As String
        Get
            Return Me.tUBR_CDEField
        End Get
        Set
            Me.tUBR_CDEField = value
        End Set
    End Property
    
    Public Property ANSB_CDE() As String
        Get
            Return Me.aNSB_CDEField
        End Get
        Set
            Me.aNSB_CDEField = value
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
    
    Public Property ANRT_CDE() As String
        Get
            Return Me.aNRT_CDEField
        End Get
        Set
            Me.aNRT_CDEField = value
        End Set
    End Property
    
    Public Property ASRV_CDE() As String
        Get
            Return Me.aSRV_CDEField
        End Get
        Set
            Me.aSRV_CDEField = value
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
    
    Public Property HRTP_CDE() As String
        Get
            Return Me.hRTP_CDEField
        End Get
        Set
            Me.hRTP_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a date here does not set BTH_DTESpecified. A caller setting BTH_DTE = some date
    ''' while leaving the flag False gets no element. Setting only the flag to True writes the
    ''' default Date value (the first day of year 1).
    ''' </summary>
    Public Property BTH_DTE() As Date
        Get
            Return Me.bTH_DTEField
        End Get
        Set
            Me.bTH_DTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops the flag itself from being emitted as an element. The serializer still finds
    ''' it by the name pattern property-name plus "Specified", so renaming either member without the
    ''' other breaks the pairing silently.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BTH_DTESpecified() As Boolean
        Get
            Return Me.bTH_DTEFieldSpecified
        End Get
        Set
            Me.bTH_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same presence rule as BTH_DTE: written only when DTH_DTESpecified is True. The class does
    ''' not compare it with BTH_DTE, so no check orders the two dates.
    ''' </summary>
    Public Property DTH_DTE() As Date
        Get
            Return Me.dTH_DTEField
        End Get
        Set
            Me.dTH_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DTH_DTESpecified() As Boolean
        Get
            Return Me.dTH_DTEFieldSpecified
        End Get
        Set
            Me.dTH_DTEFieldSpecified = value
        End Set
    End Property
    
    Public Property PRUN_REF_NBR() As String
        Get
            Return Me.pRUN_REF_NBRField
        End Get
        Set
            Me.pRUN_REF_NBRField = value
        End Set
    End Property
    
    Public Property EXT_GRP_NBR() As String
        Get
            Return Me.eXT_GRP_NBRField
        End Get
        Set
            Me.eXT_GRP_NBRField = value
        End Set
    End Property
    
    Public Property EXT_SGP_NBR() As String
        Get
            Return Me.eXT_SGP_NBRField
        End Get
        Set
            Me.eXT_SGP_NBRField = value
        End Set
    End Property
    
    Public Property FCLT_CDE_BTH() As String
        Get
            Return Me.fCLT_CDE_BTHField
        End Get
        Set
            Me.fCLT_CDE_BTHField = value
        End Set
    End Property
    
    Public Property FCLT_CDE_END() As String
        Get
            Return Me.fCLT_CDE_ENDField
        End Get
        Set
            Me.fCLT_CDE_ENDField = value
        End Set
    End Property
    
    Public Property CTRY_CDE_IMO() As String
        Get
            Return Me.cTRY_CDE_IMOField
        End Get
        Set
            Me.cTRY_CDE_IMOField = value
        End Set
    End Property
    
    Public Property CTRY_CDE_EPO() As String
        Get
            Return Me.cTRY_CDE_EPOField
        End Get
        Set
            Me.cTRY_CDE_EPOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: DNA_ANA_FLG = False with DNA_ANA_FLGSpecified = True writes the element with false.
    ''' With the flag left False, the element is omitted entirely.
    ''' </summary>
    Public Property DNA_ANA_FLG() As Boolean
        Get
            Return Me.dNA_ANA_FLGField
        End Get
        Set
            Me.dNA_ANA_FLGField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading XML that lacks the DNA_ANA_FLG element leaves this False and the value at its
    ''' default False. Consumers should test this flag before trusting the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DNA_ANA_FLGSpecified() As Boolean
        Get
            Return Me.dNA_ANA_FLGFieldSpecified
        End Get
        Set
            Me.dNA_ANA_FLGFieldSpecified = value
        End Set
    End Property
    
    Public Property VGN_FLG() As Boolean
        Get
            Return Me.vGN_FLGField
        End Get
        Set
            Me.vGN_FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VGN_FLGSpecified() As Boolean
        Get
            Return Me.vGN_FLGFieldSpecified
        End Get
        Set
            Me.vGN_FLGFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: PPT_VRS_NBR = 0 is written as 0 only when PPT_VRS_NBRSpecified is True. Otherwise
    ''' nothing is written, so 0 and "not sent" stay distinct.
    ''' </summary>
    Public Property PPT_VRS_NBR() As Integer
        Get
            Return Me.pPT_VRS_NBRField
        End Get
        Set
            Me.pPT_VRS_NBRField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PPT_VRS_NBRSpecified() As Boolean
        Get
            Return Me.pPT_VRS_NBRFieldSpecified
        End Get
        Set
            Me.pPT_VRS_NBRFieldSpecified = value
        End Set
    End Property
    
    Public Property PPPR_CDE() As String
        Get
            Return Me.pPPR_CDEField
        End Get
        Set
            Me.pPPR_CDEField = value
        End Set
    End Property
    
    Public Property VRV_FLG() As Boolean
        Get
            Return Me.vRV_FLGField
        End Get
        Set
            Me.vRV_FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VRV_FLGSpecified() As Boolean
        Get
            Return Me.vRV_FLGFieldSpecified
        End Get
        Set
            Me.vRV_FLGFieldSpecified = value
        End Set
    End Property
    
    Public Property ABFY_CDE() As String
        Get
            Return Me.aBFY_CDEField
        End Get
        Set
            Me.aBFY_CDEField = value
        End Set
    End Property
    
    Public Property ABSP_CDE_BAG() As String
        Get
            Return Me.aBSP_CDE_BAGField
        End Get
        Set
            Me.aBSP_CDE_BAGField = value
        End Set
    End Property
    
    Public Property ADSP_CDE() As String
        Get
            Return Me.aDSP_CDEField
        End Get
        Set
            Me.aDSP_CDEField = value
        End Set
    End Property
    
    Public Property ANCP_CDE() As String
        Get
            Return Me.aNCP_CDEField
        End Get
        Set
            Me.aNCP_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another flag whose presence depends on NRS_MHR_FLGSpecified. The same value-versus-absent
    ''' rule as DNA_ANA_FLG applies.
    ''' </summary>
    Public Property NRS_MHR_FLG() As Boolean
        Get
            Return Me.nRS_MHR_FLGField
        End Get
        Set
            Me.nRS_MHR_FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NRS_MHR_FLGSpecified() As Boolean
        Get
            Return Me.nRS_MHR_FLGFieldSpecified
        End Get
        Set
            Me.nRS_MHR_FLGFieldSpecified = value
        End Set
    End Property
    
    Public Property ANPR_CDE_BAG() As String
        Get
            Return Me.aNPR_CDE_BAGField
        End Get
        Set
            Me.aNPR_CDE_BAGField = value
        End Set
    End Property
    
    Public Property AMQL_CDE() As String
        Get
            Return Me.aMQL_CDEField
        End Get
        Set
            Me.aMQL_CDEField = value
        End Set
    End Property
    
    Public Property VRV_IDN_CRD_FLG() As Boolean
        Get
            Return Me.vRV_IDN_CRD_FLGField
        End Get
        Set
            Me.vRV_IDN_CRD_FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VRV_IDN_CRD_FLGSpecified() As Boolean
        Get
            Return Me.vRV_IDN_CRD_FLGFieldSpecified
        End Get
        Set
            Me.vRV_IDN_CRD_FLGFieldSpecified = value
        End Set
    End Property
    
    Public Property ANVS_CDE() As String
        Get
            Return Me.aNVS_CDEField
        End Get
        Set
            Me.aNVS_CDEField = value
        End Set
    End Property
    
    Public Property ANVN_CDE() As String
        Get
            Return Me.aNVN_CDEField
        End Get
        Set
            Me.aNVN_CDEField = value
        End Set
    End Property
    
    Public Property VRV_NAM() As String
        Get
            Return Me.vRV_NAMField
        End Get
        Set
            Me.vRV_NAMField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps exact fractional digits. A value of 42.5 with BTH_WGHSpecified True is written
    ''' as 42.5, while leaving the flag False omits the element regardless of the value.
    ''' </summary>
    Public Property BTH_WGH() As Decimal
        Get
            Return Me.bTH_WGHField
        End Get
        Set
            Me.bTH_WGHField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BTH_WGHSpecified() As Boolean
        Get
            Return Me.bTH_WGHFieldSpecified
        End Get
        Set
            Me.bTH_WGHFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only with LST_UPD_DTESpecified True. The setter does not stamp or adjust the date,
    ''' so the caller supplies it as-is.
    ''' </summary>
    Public Property LST_UPD_DTE() As Date
        Get
            Return Me.lST_UPD_DTEField
        End Get
        Set
            Me.lST_UPD_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LST_UPD_DTESpecified() As Boolean
        Get
            Return Me.lST_UPD_DTEFieldSpecified
        End Get
        Set
            Me.lST_UPD_DTEFieldSpecified = value
        End Set
    End Property
    
    Public Property BLO_STA_CMN() As String
        Get
            Return Me.bLO_STA_CMNField
        End Get
        Set
            Me.bLO_STA_CMNField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IMO_DTE and EPO_DTE each have their own Specified flag. Either can be present without the
    ''' other.
    ''' </summary>
    Public Property IMO_DTE() As Date
        Get
            Return Me.iMO_DTEField
        End Get
        Set
            Me.iMO_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IMO_DTESpecified() As Boolean
        Get
            Return Me.iMO_DTEFieldSpecified
        End Get
        Set
            Me.iMO_DTEFieldSpecified = value
        End Set
    End Property
    
    Public Property EPO_DTE() As Date
        Get
            Return Me.ePO_DTEField
        End Get
        Set
            Me.ePO_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EPO_DTESpecified() As Boolean
        Get
            Return Me.ePO_DTEFieldSpecified
        End Get
        Set
            Me.ePO_DTEFieldSpecified = value
        End Set
    End Property
    
    Public Property PUR_DTE() As Date
        Get
            Return Me.pUR_DTEField
        End Get
        Set
            Me.pUR_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PUR_DTESpecified() As Boolean
        Get
            Return Me.pUR_DTEFieldSpecified
        End Get
        Set
            Me.pUR_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' ORI_NBR and CRF_NBR are plain strings. Nothing omits them and no cross-check between them
    ''' exists in this class.
    ''' </summary>
    Public Property ORI_NBR() As String
        Get
            Return Me.oRI_NBRField
        End Get
        Set
            Me.oRI_NBRField = value
        End Set
    End Property
    
    Public Property CRF_NBR() As String
        Get
            Return Me.cRF_NBRField
        End Get
        Set
            Me.cRF_NBRField = value
        End Set
    End Property
    
    Public Property DNA_ANA_REF_NBR() As String
        Get
            Return Me.dNA_ANA_REF_NBRField
        End Get
        Set
            Me.dNA_ANA_REF_NBRField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with DNA_SMP_FLGSpecified under the same rule as the other flags. It is independent
    ''' of DNA_ANA_FLG and DNA_ANA_REF_NBR, which are not kept consistent here.
    ''' </summary>
    Public Property DNA_SMP_FLG() As Boolean
        Get
            Return Me.dNA_SMP_FLGField
        End Get
        Set
            Me.dNA_SMP_FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DNA_SMP_FLGSpecified() As Boolean
        Get
            Return Me.dNA_SMP_FLGFieldSpecified
        End Get
        Set
            Me.dNA_SMP_FLGFieldSpecified = value
        End Set
    End Property
    
    Public Property DNAQ_CDE() As String
        Get
            Return Me.dNAQ_CDEField
        End Get
        Set
            Me.dNAQ_CDEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each date from here down has its own Specified partner. Setting the date without its flag
    ''' drops it from the output.
    ''' </summary>
    Public Property ANPP_PNT_DTE() As Date
        Get
            Return Me.aNPP_PNT_DTEField
        End Get
        Set
            Me.aNPP_PNT_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ANPP_PNT_DTESpecified() As Boolean
        Get
            Return Me.aNPP_PNT_DTEFieldSpecified
        End Get
        Set
            Me.aNPP_PNT_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' FRT_DLV_DTE and LST_DLV_DTE are stored separately, and nothing here enforces that one
    ''' precedes the other.
    ''' </summary>
    Public Property FRT_DLV_DTE() As Date
        Get
            Return Me.fRT_DLV_DTEField
        End Get
        Set
            Me.fRT_DLV_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FRT_DLV_DTESpecified() As Boolean
        Get
            Return Me.fRT_DLV_DTEFieldSpecified
        End Get
        Set
            Me.fRT_DLV_DTEFieldSpecified = value
        End Set
    End Property
    
    Public Property LST_DLV_DTE() As Date
        Get
            Return Me.lST_DLV_DTEField
        End Get
        Set
            Me.lST_DLV_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LST_DLV_DTESpecified() As Boolean
        Get
            Return Me.lST_DLV_DTEFieldSpecified
        End Get
        Set
            Me.lST_DLV_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same presence rule: the element appears only when FRT_MLK_DTESpecified is True.
    ''' </summary>
    Public Property FRT_MLK_DTE() As Date
        Get
            Return Me.fRT_MLK_DTEField
        End Get
        Set
            Me.fRT_MLK_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FRT_MLK_DTESpecified() As Boolean
        Get
            Return Me.fRT_MLK_DTEFieldSpecified
        End Get
        Set
            Me.fRT_MLK_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the paired dates. Reading an element without this one present leaves
    ''' FRT_NUR_DTESpecified False.
    ''' </summary>
    Public Property FRT_NUR_DTE() As Date
        Get
            Return Me.fRT_NUR_DTEField
        End Get
        Set
            Me.fRT_NUR_DTEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FRT_NUR_DTESpecified() As Boolean
        Get
            Return Me.fRT_NUR_DTEFieldSpecified
        End Get
        Set
            Me.fRT_NUR_DTEFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final string element of the record. A Nothing value omits it, and an empty string writes an
    ''' empty element.
    ''' </summary>
    Public Property TUST_CDE() As String
        Get
            Return Me.tUST_CDEField
        End Get
        Set
            Me.tUST_CDEField = value
        End Set
    End Property
End Class

End Namespace
