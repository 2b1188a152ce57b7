' Defines the XML shape that XmlSerializer maps for a list of movement records in the
' AnimalMovementNotificationOverviewExportSchema namespace. The root type carries four string
' attributes and a repeated Movement element. Each Movement element becomes one
' AnimalMovementNotificationOverviewExportMovement object in the root's array. Every property only
' reads or writes its backing field, so nothing here validates, defaults or converts a value.
' Checks are left to the serializer and to the calling code, whether the serializer is building
' objects from XML or writing an existing object graph out as XML.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' AnonymousType:=True binds this class to an unnamed complex type in the schema, so it is
    ''' matched by the element that contains it rather than by a type name. The Namespace string
    ''' must match the incoming XML exactly; elements in any other namespace are treated as unknown
    ''' and leave the properties unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalMovementNotificationOverviewExportSchema")>
    Public Class AnimalMovementNotificationOverviewExport

        ''' <summary>
        ''' Holds the Movement items in document order. The field starts as Nothing, so code reading
        ''' Movement must allow for there being no array at all, not just an empty one.
        ''' </summary>
        Private movementField() As AnimalMovementNotificationOverviewExportMovement

        Private userField As String

        Private securityTokenField As String

        Private returnCodeField As String

        Private returnMessageField As String

        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as a sibling Movement element directly
        ''' under the root, with no wrapping container element. For example, a three-item array
        ''' writes three consecutive Movement elements, and a Nothing or empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Movement")>
        Public Property Movement() As AnimalMovementNotificationOverviewExportMovement()
            Get
                Return Me.movementField
            End Get
            Set(ByVal value As AnimalMovementNotificationOverviewExportMovement())
                Me.movementField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute on the root element rather than as a child element. A Nothing
        ''' value leaves the attribute out.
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
        ''' Like User, this is written as an attribute of the root element and is left out when
        ''' Nothing. The token therefore travels on the same element that holds the Movement list.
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

        ''' <summary>
        ''' ReturnCode and ReturnMessage are plain strings. Nothing in this class interprets their
        ''' values; any meaning is decided by the code that reads them.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set(ByVal value As String)
                Me.returnCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ReturnMessage() As String
            Get
                Return Me.returnMessageField
            End Get
            Set(ByVal value As String)
                Me.returnMessageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps one Movement element. Its properties carry no XML attributes, so each becomes a child
    ''' element named after the property, in the same schema namespace. Elements are emitted in the
    ''' order the members are declared, so reordering properties changes the element sequence a
    ''' receiver sees.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalMovementNotificationOverviewExportSchema")>
    Public Class AnimalMovementNotificationOverviewExportMovement

        ''' <summary>
        ''' NOTF_ID is a Long value type with no Specified flag, so it is always written. An unset
        ''' record writes 0 rather than leaving the element out.
        ''' </summary>
        Private nOTF_IDField As Long

        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        Private nOST_CDEField As String

        ''' <summary>
        ''' Unlike BTH_DTE, this Date has no Specified companion, so it is always serialized. An
        ''' unset value writes Date.MinValue instead of omitting the element.
        ''' </summary>
        Private oCR_DTEField As Date

        Private rEF_NBRField As String

        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        Private aNCO_CDEField As String

        ''' <summary>
        ''' Stored as Decimal and always serialized, so an unset value writes 0. The food-chain
        ''' import types in this document hold their ANM_CNT as an xs:integer string instead, so
        ''' copying between the two needs an explicit conversion.
        ''' </summary>
        Private aNM_CNTField As Decimal

        Private dOC_NBRField As String

        Private lIC_PLTField As String

        Private zIPField As String

        Private pATY_CDE_TRSField As String

        Private fCLT_CDE_SRCField As String

        Private fCLT_CDE_DSTField As String

        Private sNUN_CDEField As String

        Private pRUN_REF_NBRField As String

        Private aNML_REF_NBRField As String

        Private aNML_EXT_REF_NBRField As String

        ''' <summary>
        ''' BTH_DTE is the only optional value-type member in this class. Its date is written only
        ''' while BTH_DTESpecified is True.
        ''' </summary>
        Private bTH_DTEField As Date

        ''' <summary>
        ''' Starts False, so assigning BTH_DTE alone does not make the element appear in the output.
        ''' When reading, the serializer sets this flag to True only if a BTH_DTE element is
        ''' present.
        ''' </summary>
        Private bTH_DTEFieldSpecified As Boolean

        Private hRTP_CDEField As String

        Private gNDR_CDEField As String

        Private aNRC_CDEField As String

        Private aNRT_CDEField As String

        Private cDE_MHRField As String

        Private aDPR_CDEField As String

        Private sNUN_CDE_DSTField As String

        ''' <summary>
        ''' NOTF_RCV_DTE, NOTF_USR_CRE_DTE and NOTF_PST_DTE have no Specified flag, like OCR_DTE.
        ''' They are always written, and an unset one writes Date.MinValue.
        ''' </summary>
        Private nOTF_RCV_DTEField As Date

        Private nOTF_USR_CRE_DTEField As Date

        Private nOTF_PST_DTEField As Date

        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set(ByVal value As Long)
                Me.nOTF_IDField = value
            End Set
        End Property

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

        Public Property NOST_CDE() As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set(ByVal value As String)
                Me.nOST_CDEField = value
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

        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set(ByVal value As String)
                Me.rEF_NBRField = value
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

        Public Property ANCO_CDE() As String
            Get
                Return Me.aNCO_CDEField
            End Get
            Set(ByVal value As String)
                Me.aNCO_CDEField = value
            End Set
        End Property

        Public Property ANM_CNT() As Decimal
            Get
                Return Me.aNM_CNTField
            End Get
            Set(ByVal value As Decimal)
                Me.aNM_CNTField = value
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

        Public Property LIC_PLT() As String
            Get
                Return Me.lIC_PLTField
            End Get
            Set(ByVal value As String)
                Me.lIC_PLTField = value
            End Set
        End Property

        Public Property ZIP() As String
            Get
                Return Me.zIPField
            End Get
            Set(ByVal value As String)
                Me.zIPField = value
            End Set
        End Property

        Public Property PATY_CDE_TRS() As String
            Get
                Return Me.pATY_CDE_TRSField
            End Get
            Set(ByVal value As String)
                Me.pATY_CDE_TRSField = value
            End Set
        End Property

        Public Property FCLT_CDE_SRC() As String
            Get
                Return Me.fCLT_CDE_SRCField
            End Get
            Set(ByVal value As String)
                Me.fCLT_CDE_SRCField = value
            End Set
        End Property

        Public Property FCLT_CDE_DST() As String
            Get
                Return Me.fCLT_CDE_DSTField
            End Get
            Set(ByVal value As String)
                Me.fCLT_CDE_DSTField = value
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

        Public Property PRUN_REF_NBR() As String
            Get
                Return Me.pRUN_REF_NBRField
            End Get
            Set(ByVal value As String)
                Me.pRUN_REF_NBRField = value
            End Set
        End Property

        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set(ByVal value As String)
                Me.aNML_REF_NBRField = value
            End Set
        End Property

        Public Property ANML_EXT_REF_NBR() As String
            Get
                Return Me.aNML_EXT_REF_NBRField
            End Get
            Set(ByVal value As String)
                Me.aNML_EXT_REF_NBRField = value
            End Set
        End Property

        Public Property BTH_DTE() As Date
            Get
                Return Me.bTH_DTEField
            End Get
            Set(ByVal value As Date)
                Me.bTH_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML; the serializer pairs it with BTH_DTE by
        ''' the Specified name suffix, so renaming either property breaks the pairing. Example: if
        ''' BTH_DTE is set but this flag stays False, no BTH_DTE element is written, and reading
        ''' that XML back returns Date.MinValue with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BTH_DTESpecified() As Boolean
            Get
                Return Me.bTH_DTEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.bTH_DTEFieldSpecified = value
            End Set
        End Property

        Public Property HRTP_CDE() As String
            Get
                Return Me.hRTP_CDEField
            End Get
            Set(ByVal value As String)
                Me.hRTP_CDEField = value
            End Set
        End Property

        Public Property GNDR_CDE() As String
            Get
                Return Me.gNDR_CDEField
            End Get
            Set(ByVal value As String)
                Me.gNDR_CDEField = value
            End Set
        End Property

        Public Property ANRC_CDE() As String
            Get
                Return Me.aNRC_CDEField
            End Get
            Set(ByVal value As String)
                Me.aNRC_CDEField = value
            End Set
        End Property

        Public Property ANRT_CDE() As String
            Get
                Return Me.aNRT_CDEField
            End Get
            Set(ByVal value As String)
                Me.aNRT_CDEField = value
            End Set
        End Property

        Public Property CDE_MHR() As String
            Get
                Return Me.cDE_MHRField
            End Get
            Set(ByVal value As String)
                Me.cDE_MHRField = value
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

        Public Property SNUN_CDE_DST() As String
            Get
                Return Me.sNUN_CDE_DSTField
            End Get
            Set(ByVal value As String)
                Me.sNUN_CDE_DSTField = value
            End Set
        End Property

        Public Property NOTF_RCV_DTE() As Date
            Get
                Return Me.nOTF_RCV_DTEField
            End Get
            Set(ByVal value As Date)
                Me.nOTF_RCV_DTEField = value
            End Set
        End Property

        Public Property NOTF_USR_CRE_DTE() As Date
            Get
                Return Me.nOTF_USR_CRE_DTEField
            End Get
            Set(ByVal value As Date)
                Me.nOTF_USR_CRE_DTEField = value
            End Set
        End Property

        Public Property NOTF_PST_DTE() As Date
            Get
                Return Me.nOTF_PST_DTEField
            End Get
            Set(ByVal value As Date)
                Me.nOTF_PST_DTEField = value
            End Set
        End Property
    End Class


End Namespace
