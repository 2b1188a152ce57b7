' Describes the XML for one FoodChainNotification element as XmlSerializer maps it in the
' FoodChainNotificationImportSchema namespace. The main class holds scalar codes, dates and flags,
' plus five repeated child elements: Party, Facility, Animal, Inspection and Treatment. Each child
' element maps to a small class of string and date members. Every Date and Boolean member in these
' classes has a matching Specified flag, so code building an import must set the value and then
' set its flag to True, or the element is left out. Properties only store and return their fields;
' no parsing, range checking or cross-field rule is applied here.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel


    ''' <summary>
    ''' An anonymous schema type in the import namespace. Child elements are named after the
    ''' properties and are bound only when their namespace matches. String members left as Nothing
    ''' are omitted on write, while each Date and Boolean member relies on its Specified flag to
    ''' decide whether it appears.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")>
    Public Class FoodChainNotificationImportFoodChainNotification

        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        ''' <summary>
        ''' OCR_DTE and oCR_DTEFieldSpecified work as a pair: the date is serialized only while the
        ''' flag is True. After a read, the flag is the only way to tell whether the element was
        ''' present, because an absent date still reads as Date.MinValue.
        ''' </summary>
        Private oCR_DTEField As Date

        Private oCR_DTEFieldSpecified As Boolean

        Private rCV_DTEField As Date

        Private rCV_DTEFieldSpecified As Boolean

        Private rEF_NBRField As String

        Private dOC_NBRField As String

        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        ''' <summary>
        ''' Kept as a string because the schema types ANM_CNT as xs:integer. The class never parses
        ''' it, unlike the Decimal ANM_CNT of the movement export type in this document.
        ''' </summary>
        Private aNM_CNTField As String

        Private oRIG_CDEField As String

        Private aDPR_CDEField As String

        ''' <summary>
        ''' For Boolean members, the Specified flag is what separates False from absent. With
        ''' VRV_IDN_CRD_FLG False and its flag True, the element is written with the value false.
        ''' With the flag False, nothing is written whatever the value is.
        ''' </summary>
        Private vRV_IDN_CRD_FLGField As Boolean

        Private vRV_IDN_CRD_FLGFieldSpecified As Boolean

        Private cMNField As String

        ''' <summary>
        ''' The Party, Facility and Animal arrays each start as Nothing. Code reading a deserialized
        ''' or newly built object should check for Nothing before looping over them.
        ''' </summary>
        Private partyField() As FoodChainNotificationImportFoodChainNotificationParty

        Private facilityField() As FoodChainNotificationImportFoodChainNotificationFacility

        Private animalField() As FoodChainNotificationImportFoodChainNotificationAnimal

        ''' <summary>
        ''' DTH_FLG and DIS_FLG each have their own Specified flag, so setting one never causes the
        ''' other to be written. DTH_CMT and DIS_CMT are independent strings, and nothing here ties
        ''' either one to its flag.
        ''' </summary>
        Private dTH_FLGField As Boolean

        Private dTH_FLGFieldSpecified As Boolean

        Private dIS_FLGField As Boolean

        Private dIS_FLGFieldSpecified As Boolean

        Private dTH_CMTField As String

        Private dIS_CMTField As String

        Private iSP_FLGField As Boolean

        Private iSP_FLGFieldSpecified As Boolean

        Private sLG_RSNField As String

        Private cAG_NBRField As String

        Private lOT_NBRField As String

        Private cRF_FLGField As Boolean

        Private cRF_FLGFieldSpecified As Boolean

        ''' <summary>
        ''' DTH_RTE is held as text and mapped as xs:integer through the DataType on its property,
        ''' the same way as ANM_CNT.
        ''' </summary>
        Private dTH_RTEField As String

        ''' <summary>
        ''' Inspection and Treatment items are written as repeated elements between DTH_RTE and
        ''' SEU_DTE, following the declaration order of the properties.
        ''' </summary>
        Private inspectionField() As FoodChainNotificationImportFoodChainNotificationInspection

        Private treatmentField() As FoodChainNotificationImportFoodChainNotificationTreatment

        Private sEU_DTEField As Date

        Private sEU_DTEFieldSpecified As Boolean

        ''' <summary>
        ''' ANM_CNT_SLG has no DataType attribute, so unlike ANM_CNT it is treated as plain
        ''' xs:string text.
        ''' </summary>
        Private aNM_CNT_SLGField As String

        Private nRV_FLGField As Boolean

        Private nRV_FLGFieldSpecified As Boolean

        Private nRV_CMTField As String

        ''' <summary>
        ''' RSK_SNU_FLG is declared as a String, not a Boolean, so it has no Specified companion. It
        ''' is omitted only when Nothing, and any text is accepted as its value.
        ''' </summary>
        Private rSK_SNU_FLGField As String

        Private cMPC_CTRY_CDE_BAGField As String

        ''' <summary>
        ''' The three Boolean members from here on each need their own Specified flag set to True.
        ''' For example, ANTIB_TMT_FLG = True with ANTIB_TMT_FLGSpecified still False produces no
        ''' element.
        ''' </summary>
        Private iNFL_TMT_FLGField As Boolean

        Private iNFL_TMT_FLGFieldSpecified As Boolean

        Private aNTIB_TMT_FLGField As Boolean

        Private aNTIB_TMT_FLGFieldSpecified As Boolean

        Private aNTI_TMT_FLGField As Boolean

        Private aNTI_TMT_FLGFieldSpecified As Boolean

        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set(ByVal value As String)
                Me.nOTP_CDEField = value
            End Set
        End Property

        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set(ByVal value As String)
                Me.nOKD_CDEField = value
            End Set
        End Property

        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set(ByVal value As Date)
                Me.oCR_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer links it to OCR_DTE purely by
        ''' the Specified name suffix, so renaming either property silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OCR_DTESpecified() As Boolean
            Get
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.oCR_DTEFieldSpecified = value
            End Set
        End Property

        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set(ByVal value As Date)
                Me.rCV_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as OCR_DTE. RCV_DTE is written only when this flag is True, and a read sets
        ''' the flag True only when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RCV_DTESpecified() As Boolean
            Get
                Return Me.rCV_DTEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rCV_DTEFieldSpecified = value
            End Set
        End Property

        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set(ByVal value As String)
                Me.rEF_NBRField = value
            End Set
        End Property

        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set(ByVal value As String)
                Me.dOC_NBRField = value
            End Set
        End Property

        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set(ByVal value As String)
                Me.aNTP_CDEField = value
            End Set
        End Property

        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set(ByVal value As String)
                Me.aNSB_CDEField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType integer makes the serializer treat this text as xs:integer. The property itself
        ''' stores whatever string it is given and does no numeric conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>
        Public Property ANM_CNT() As String
            Get
                Return Me.aNM_CNTField
            End Get
            Set(ByVal value As String)
                Me.aNM_CNTField = value
            End Set
        End Property

        Public Property ORIG_CDE() As String
            Get
                Return Me.oRIG_CDEField
            End Get
            Set(ByVal value As String)
                Me.oRIG_CDEField = value
            End Set
        End Property

        Public Property ADPR_CDE() As String
            Get
                Return Me.aDPR_CDEField
            End Get
            Set(ByVal value As String)
                Me.aDPR_CDEField = value
            End Set
        End Property

        Public Property VRV_IDN_CRD_FLG() As Boolean
            Get
                Return Me.vRV_IDN_CRD_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.vRV_IDN_CRD_FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VRV_IDN_CRD_FLGSpecified() As Boolean
            Get
                Return Me.vRV_IDN_CRD_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vRV_IDN_CRD_FLGFieldSpecified = value
            End Set
        End Property

        Public Property CMN() As String
            Get
                Return Me.cMNField
            End Get
            Set(ByVal value As String)
                Me.cMNField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on the array writes each Party as a sibling element directly inside the
        ''' notification, with no container. A two-item array writes two Party elements; a Nothing
        ''' or empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Party")>
        Public Property Party() As FoodChainNotificationImportFoodChainNotificationParty()
            Get
                Return Me.partyField
            End Get
            Set(ByVal value As FoodChainNotificationImportFoodChainNotificationParty())
                Me.partyField = value
            End Set
        End Property

        ''' <summary>
        ''' Facility items are unwrapped the same way as Party: one Facility element per array item,
        ''' and none when the array is Nothing or empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Facility")>
        Public Property Facility() As FoodChainNotificationImportFoodChainNotificationFacility()
            Get
                Return Me.facilityField
            End Get
            Set(ByVal value As FoodChainNotificationImportFoodChainNotificationFacility())
                Me.facilityField = value
            End Set
        End Property

        ''' <summary>
        ''' Animal items are also written as repeated sibling elements. Each item carries only the
        ''' two text values defined in its own class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As FoodChainNotificationImportFoodChainNotificationAnimal()
            Get
                Return Me.animalField
            End Get
            Set(ByVal value As FoodChainNotificationImportFoodChainNotificationAnimal())
                Me.animalField = value
            End Set
        End Property

        Public Property DTH_FLG() As Boolean
            Get
                Return Me.dTH_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.dTH_FLGField = value
            End Set
        End Property

        ''' <summary>
        ''' As with every Boolean here, DTH_FLG appears in the XML only while this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DTH_FLGSpecified() As Boolean
            Get
                Return Me.dTH_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dTH_FLGFieldSpecified = value
            End Set
        End Property

        Public Property DIS_FLG() As Boolean
            Get
                Return Me.dIS_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.dIS_FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DIS_FLGSpecified() As Boolean
            Get
                Return Me.dIS_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dIS_FLGFieldSpecified = value
            End Set
        End Property

        Public Property DTH_CMT() As String
            Get
                Return Me.dTH_CMTField
            End Get
            Set(ByVal value As String)
                Me.dTH_CMTField = value
            End Set
        End Property

        Public Property DIS_CMT() As String
            Get
                Return Me.dIS_CMTField
            End Get
            Set(ByVal value As String)
                Me.dIS_CMTField = value
            End Set
        End Property

        Public Property ISP_FLG() As Boolean
            Get
                Return Me.iSP_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.iSP_FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ISP_FLGSpecified() As Boolean
            Get
                Return Me.iSP_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.iSP_FLGFieldSpecified = value
            End Set
        End Property

        Public Property SLG_RSN() As String
            Get
                Return Me.sLG_RSNField
            End Get
            Set(ByVal value As String)
                Me.sLG_RSNField = value
            End Set
        End Property

        Public Property CAG_NBR() As String
            Get
                Return Me.cAG_NBRField
            End Get
            Set(ByVal value As String)
                Me.cAG_NBRField = value
            End Set
        End Property

        Public Property LOT_NBR() As String
            Get
                Return Me.lOT_NBRField
            End Get
            Set(ByVal value As String)
                Me.lOT_NBRField = value
            End Set
        End Property

        Public Property CRF_FLG() As Boolean
            Get
                Return Me.cRF_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.cRF_FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CRF_FLGSpecified() As Boolean
            Get
                Return Me.cRF_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cRF_FLGFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Another xs:integer held as a string. The value is not checked or parsed by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>
        Public Property DTH_RTE() As String
            Get
                Return Me.dTH_RTEField
            End Get
            Set(ByVal value As String)
                Me.dTH_RTEField = value
            End Set
        End Property

        ''' <summary>
        ''' Inspection items are written as repeated Inspection elements with no wrapper. The field
        ''' starts as Nothing, so readers must handle the case where the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Inspection")>
        Public Property Inspection() As FoodChainNotificationImportFoodChainNotificationInspection()
            Get
                Return Me.inspectionField
            End Get
            Set(ByVal value As FoodChainNotificationImportFoodChainNotificationInspection())
                Me.inspectionField = value
            End Set
        End Property

        ''' <summary>
        ''' Treatment items are unwrapped like Inspection. Each item carries its own pair of
        ''' optional dates and two integer-typed text values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Treatment")>
        Public Property Treatment() As FoodChainNotificationImportFoodChainNotificationTreatment()
            Get
                Return Me.treatmentField
            End Get
            Set(ByVal value As FoodChainNotificationImportFoodChainNotificationTreatment())
                Me.treatmentField = value
            End Set
        End Property

        Public Property SEU_DTE() As Date
            Get
                Return Me.sEU_DTEField
            End Get
            Set(ByVal value As Date)
                Me.sEU_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' SEU_DTE is written only when this flag is True. An absent SEU_DTE element reads back as
        ''' Date.MinValue with this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SEU_DTESpecified() As Boolean
            Get
                Return Me.sEU_DTEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sEU_DTEFieldSpecified = value
            End Set
        End Property

        Public Property ANM_CNT_SLG() As String
            Get
                Return Me.aNM_CNT_SLGField
            End Get
            Set(ByVal value As String)
                Me.aNM_CNT_SLGField = value
            End Set
        End Property

        Public Property NRV_FLG() As Boolean
            Get
                Return Me.nRV_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.nRV_FLGField = value
            End Set
        End Property

        ''' <summary>
        ''' NRV_FLG follows the same Specified rule. NRV_CMT is a separate string, and nothing here
        ''' requires it when the flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NRV_FLGSpecified() As Boolean
            Get
                Return Me.nRV_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nRV_FLGFieldSpecified = value
            End Set
        End Property

        Public Property NRV_CMT() As String
            Get
                Return Me.nRV_CMTField
            End Get
            Set(ByVal value As String)
                Me.nRV_CMTField = value
            End Set
        End Property

        Public Property RSK_SNU_FLG() As String
            Get
                Return Me.rSK_SNU_FLGField
            End Get
            Set(ByVal value As String)
                Me.rSK_SNU_FLGField = value
            End Set
        End Property

        Public Property CMPC_CTRY_CDE_BAG() As String
            Get
                Return Me.cMPC_CTRY_CDE_BAGField
            End Get
            Set(ByVal value As String)
                Me.cMPC_CTRY_CDE_BAGField = value
            End Set
        End Property

        Public Property INFL_TMT_FLG() As Boolean
            Get
                Return Me.iNFL_TMT_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.iNFL_TMT_FLGField = value
            End Set
        End Property

        ''' <summary>
        ''' The last three Specified flags each control only their own Boolean. Setting one of them
        ''' never causes a sibling treatment flag to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property INFL_TMT_FLGSpecified() As Boolean
            Get
                Return Me.iNFL_TMT_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.iNFL_TMT_FLGFieldSpecified = value
            End Set
        End Property

        Public Property ANTIB_TMT_FLG() As Boolean
            Get
                Return Me.aNTIB_TMT_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.aNTIB_TMT_FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ANTIB_TMT_FLGSpecified() As Boolean
            Get
                Return Me.aNTIB_TMT_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aNTIB_TMT_FLGFieldSpecified = value
            End Set
        End Property

        Public Property ANTI_TMT_FLG() As Boolean
            Get
                Return Me.aNTI_TMT_FLGField
            End Get
            Set(ByVal value As Boolean)
                Me.aNTI_TMT_FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ANTI_TMT_FLGSpecified() As Boolean
            Get
                Return Me.aNTI_TMT_FLGFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aNTI_TMT_FLGFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps one Party element with two text children, NPTP_CDE followed by CDE. Both are omitted
    ''' when Nothing, so a Party element with no children can be written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")>
    Public Class FoodChainNotificationImportFoodChainNotificationParty

        Private nPTP_CDEField As String

        Private cDEField As String

        Public Property NPTP_CDE() As String
            Get
                Return Me.nPTP_CDEField
            End Get
            Set(ByVal value As String)
                Me.nPTP_CDEField = value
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
    End Class

    ''' <summary>
    ''' Maps one Facility element with three string children in declaration order. SNUN_CDE shares
    ''' its name with a field of the movement export type, but nothing in this code links the two.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")>
    Public Class FoodChainNotificationImportFoodChainNotificationFacility

        Private nFTP_CDEField As String

        Private cDEField As String

        Private sNUN_CDEField As String

        Public Property NFTP_CDE() As String
            Get
                Return Me.nFTP_CDEField
            End Get
            Set(ByVal value As String)
                Me.nFTP_CDEField = value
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

        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set(ByVal value As String)
                Me.sNUN_CDEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps one Animal element holding REF_NBR and PPT_VRS_NBR as plain text. Both are optional on
    ''' write because Nothing strings are left out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")>
    Public Class FoodChainNotificationImportFoodChainNotificationAnimal

        Private rEF_NBRField As String

        Private pPT_VRS_NBRField As String

        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set(ByVal value As String)
                Me.rEF_NBRField = value
            End Set
        End Property

        Public Property PPT_VRS_NBR() As String
            Get
                Return Me.pPT_VRS_NBRField
            End Get
            Set(ByVal value As String)
                Me.pPT_VRS_NBRField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps one Inspection element. NAM and RSLT are free text, and DTE is optional through
    ''' DTESpecified; no rule here requires any of the three.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")>
    Public Class FoodChainNotificationImportFoodChainNotificationInspection

        Private nAMField As String

        Private rSLTField As String

        Private dTEField As Date

        Private dTEFieldSpecified As Boolean

        Public Property NAM() As String
            Get
                Return Me.nAMField
            End Get
            Set(ByVal value As String)
                Me.nAMField = value
            End Set
        End Property

        Public Property RSLT() As String
            Get
                Return Me.rSLTField
            End Get
            Set(ByVal value As String)
                Me.rSLTField = value
            End Set
        End Property

        Public Property DTE() As Date
            Get
                Return Me.dTEField
            End Get
            Set(ByVal value As Date)
                Me.dTEField = value
            End Set
        End Property

        ''' <summary>
        ''' Starts False, so an Inspection built in code writes no DTE until this flag is set. After
        ''' a read it shows whether a DTE element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DTESpecified() As Boolean
            Get
                Return Me.dTEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dTEFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps one Treatment element. TMT_DTE_FRM and TMT_DTE_TO each have their own Specified flag,
    ''' so either date can be sent alone, and nothing here compares the two dates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")>
    Public Class FoodChainNotificationImportFoodChainNotificationTreatment

        Private nFTT_CDEField As String

        Private mEDC_IDField As String

        Private tMT_DTE_FRMField As Date

        Private tMT_DTE_FRMFieldSpecified As Boolean

        Private tMT_DTE_TOField As Date

        Private tMT_DTE_TOFieldSpecified As Boolean

        Private wAI_PERField As String

        Private aNM_AGEField As String

        Private rAW_MAT_SUR_NAMField As String

        Private aNM_DISField As String

        Private fOD_SUR_NAMField As String

        Public Property NFTT_CDE() As String
            Get
                Return Me.nFTT_CDEField
            End Get
            Set(ByVal value As String)
                Me.nFTT_CDEField = value
            End Set
        End Property

        Public Property MEDC_ID() As String
            Get
                Return Me.mEDC_IDField
            End Get
            Set(ByVal value As String)
                Me.mEDC_IDField = value
            End Set
        End Property

        Public Property TMT_DTE_FRM() As Date
            Get
                Return Me.tMT_DTE_FRMField
            End Get
            Set(ByVal value As Date)
                Me.tMT_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls only TMT_DTE_FRM. For example, with TMT_DTE_FRMSpecified True and
        ''' TMT_DTE_TOSpecified False, only the TMT_DTE_FRM element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TMT_DTE_FRMSpecified() As Boolean
            Get
                Return Me.tMT_DTE_FRMFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tMT_DTE_FRMFieldSpecified = value
            End Set
        End Property

        Public Property TMT_DTE_TO() As Date
            Get
                Return Me.tMT_DTE_TOField
            End Get
            Set(ByVal value As Date)
                Me.tMT_DTE_TOField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TMT_DTE_TOSpecified() As Boolean
            Get
                Return Me.tMT_DTE_TOFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tMT_DTE_TOFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' WAI_PER and ANM_AGE are xs:integer values held as strings. Neither is parsed or
        ''' range-checked here, and each is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>
        Public Property WAI_PER() As String
            Get
                Return Me.wAI_PERField
            End Get
            Set(ByVal value As String)
                Me.wAI_PERField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>
        Public Property ANM_AGE() As String
            Get
                Return Me.aNM_AGEField
            End Get
            Set(ByVal value As String)
                Me.aNM_AGEField = value
            End Set
        End Property

        ''' <summary>
        ''' RAW_MAT_SUR_NAM, ANM_DIS and FOD_SUR_NAM are plain xs:string text. They are written last
        ''' in the Treatment element, in this declaration order.
        ''' </summary>
        Public Property RAW_MAT_SUR_NAM() As String
            Get
                Return Me.rAW_MAT_SUR_NAMField
            End Get
            Set(ByVal value As String)
                Me.rAW_MAT_SUR_NAMField = value
            End Set
        End Property

        Public Property ANM_DIS() As String
            Get
                Return Me.aNM_DISField
            End Get
            Set(ByVal value As String)
                Me.aNM_DISField = value
            End Set
        End Property

        Public Property FOD_SUR_NAM() As String
            Get
                Return Me.fOD_SUR_NAMField
            End Get
            Set(ByVal value As String)
                Me.fOD_SUR_NAMField = value
            End Set
        End Property
    End Class

End Namespace
