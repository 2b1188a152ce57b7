' Models a movement notification overview document for XML serialization. A container class
' carries a repeated list of flat records plus four string attributes. Each record has single
' FCLT_CDE_SRC and FCLT_CDE_DST codes instead of nested lists. The serializer builds the container
' and its array on reading and walks them on writing; the property accessors do nothing beyond
' storing and returning fields. No member in this file has a Specified flag, so every value-typed
' member is written even when never assigned.
Option Strict On
Option Explicit On


Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' Container type. Its Namespace argument is the namespace its MovementNotificationOverview
    ''' children are bound under, and it matches the one on the record class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationOverviewExportSchema")>  _
    Public Class MovementNotificationOverviewExport

        ''' <summary>
        ''' Nothing until assigned or deserialized. The getter returns this same array, so edits to
        ''' its items change the container's data.
        ''' </summary>
        Private movementNotificationOverviewField() As MovementNotificationOverviewExportMovementNotificationOverview

        Private userField As String

        Private securityTokenField As String

        Private returnCodeField As String

        Private returnMessageField As String

        ''' <summary>
        ''' A named XmlElement writes each array item as a MovementNotificationOverview element
        ''' directly under the container, without a wrapping list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MovementNotificationOverview")>  _
        Public Property MovementNotificationOverview() As MovementNotificationOverviewExportMovementNotificationOverview()
            Get
                Return Me.movementNotificationOverviewField
            End Get
            Set
                Me.movementNotificationOverviewField = value
            End Set
        End Property

        ''' <summary>
        ''' User, SecurityToken, ReturnCode and ReturnMessage become attributes of the container
        ''' element and are dropped on writing when Nothing.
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
    ''' One flat overview record. NOTF_ID, OCR_DTE, ANM_CNT and the three NOTF_ dates are value
    ''' types without presence flags. On reading, a missing element leaves 0 or the default Date,
    ''' and on writing these members always appear.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationOverviewExportSchema")>  _
    Public Class MovementNotificationOverviewExportMovementNotificationOverview

        Private nOTF_IDField As Long

        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        Private nOST_CDEField As String

        Private oCR_DTEField As Date

        Private rEF_NBRField As String

        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        Private aNCO_CDEField As String

        ''' <summary>
        ''' ANM_CNT is a Decimal here, while MovementNotificationExportMovement holds it as a Long
        ''' with a Specified flag. Code copying between the two must convert explicitly, because
        ''' Option Strict rejects an implicit Decimal to Long narrowing, and a value such as 2.5
        ''' loses its fraction in that conversion.
        ''' </summary>
        Private aNM_CNTField As Decimal

        Private dOC_NBRField As String

        Private aDPR_CDEField As String

        Private lIC_PLTField As String

        Private zIPField As String

        Private pATY_CDE_TRSField As String

        ''' <summary>
        ''' FCLT_CDE_SRC and FCLT_CDE_DST are separate strings. Nothing here requires them to differ
        ''' or both to be present.
        ''' </summary>
        Private fCLT_CDE_SRCField As String

        Private fCLT_CDE_DSTField As String

        Private sNUN_CDEField As String

        ''' <summary>
        ''' SNUN_CDE, ANML_REF_NBR and SNUN_CDE_DST are plain strings, written only when not
        ''' Nothing.
        ''' </summary>
        Private aNML_REF_NBRField As String

        Private sNUN_CDE_DSTField As String

        Private nOTF_RCV_DTEField As Date

        Private nOTF_USR_CRE_DTEField As Date

        Private nOTF_PST_DTEField As Date

        ''' <summary>
        ''' NOTF_ID is always written; an unassigned record serializes it as 0.
        ''' </summary>
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
            End Set
        End Property

        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property

        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property

        Public Property NOST_CDE() As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set
                Me.nOST_CDEField = value
            End Set
        End Property

        ''' <summary>
        ''' OCR_DTE has no presence flag, so the default Date is written when it was never set.
        ''' </summary>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property

        ''' <summary>
        ''' REF_NBR is text, so identifiers keep any leading zeros or letters exactly as received.
        ''' </summary>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property

        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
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

        Public Property ANCO_CDE() As String
            Get
                Return Me.aNCO_CDEField
            End Get
            Set
                Me.aNCO_CDEField = value
            End Set
        End Property

        Public Property ANM_CNT() As Decimal
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = value
            End Set
        End Property

        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property

        Public Property ADPR_CDE() As String
            Get
                Return Me.aDPR_CDEField
            End Get
            Set
                Me.aDPR_CDEField = value
            End Set
        End Property

        Public Property LIC_PLT() As String
            Get
                Return Me.lIC_PLTField
            End Get
            Set
                Me.lIC_PLTField = value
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

        ''' <summary>
        ''' PATY_CDE_TRS is a single string, not a list, so a record carries at most one value for
        ''' it.
        ''' </summary>
        Public Property PATY_CDE_TRS() As String
            Get
                Return Me.pATY_CDE_TRSField
            End Get
            Set
                Me.pATY_CDE_TRSField = value
            End Set
        End Property

        Public Property FCLT_CDE_SRC() As String
            Get
                Return Me.fCLT_CDE_SRCField
            End Get
            Set
                Me.fCLT_CDE_SRCField = value
            End Set
        End Property

        Public Property FCLT_CDE_DST() As String
            Get
                Return Me.fCLT_CDE_DSTField
            End Get
            Set
                Me.fCLT_CDE_DSTField = value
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

        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set
                Me.aNML_REF_NBRField = value
            End Set
        End Property

        Public Property SNUN_CDE_DST() As String
            Get
                Return Me.sNUN_CDE_DSTField
            End Get
            Set
                Me.sNUN_CDE_DSTField = value
            End Set
        End Property

        ''' <summary>
        ''' The three NOTF_ dates are always emitted, and unset ones carry the default Date. Readers
        ''' cannot tell that value apart from a date that was actually sent.
        ''' </summary>
        Public Property NOTF_RCV_DTE() As Date
            Get
                Return Me.nOTF_RCV_DTEField
            End Get
            Set
                Me.nOTF_RCV_DTEField = value
            End Set
        End Property

        Public Property NOTF_USR_CRE_DTE() As Date
            Get
                Return Me.nOTF_USR_CRE_DTEField
            End Get
            Set
                Me.nOTF_USR_CRE_DTEField = value
            End Set
        End Property

        Public Property NOTF_PST_DTE() As Date
            Get
                Return Me.nOTF_PST_DTEField
            End Get
            Set
                Me.nOTF_PST_DTEField = value
            End Set
        End Property
    End Class

End Namespace
