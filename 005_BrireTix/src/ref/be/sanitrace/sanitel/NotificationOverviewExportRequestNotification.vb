' Describes one filter for a notification overview export. The non-nullable values, the Long
' NOTF_ID and six Date bounds, are each paired with an XmlIgnore'd Specified flag that the
' serializer checks by name, and a criterion is written only when its flag is True. The string
' criteria need no flag, because Nothing already suppresses their elements. Each FRM or TO bound
' has its own flag, so either end can be sent without the other. The anonymous XmlType in the
' request's namespace makes these elements the content of each Notification element rather than a
' named schema type.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(AnonymousType:=True, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/NotificationOverviewExportSchema")>
    Public Class NotificationOverviewExportRequestNotification

        ''' <summary>
        ''' Example: NOTF_ID = 12345 with NOTF_IDSpecified still False writes no NOTF_ID element, so
        ''' the filter quietly loses the ID; set both together.
        ''' </summary>
        Private nOTF_IDField As Long
        ''' <summary>
        ''' Defaults to False, so every value-typed criterion starts switched off.
        ''' </summary>
        Private nOTF_IDFieldSpecified As Boolean
        ''' <summary>
        ''' String criteria need no flag: Nothing omits the element, while an empty string still
        ''' writes an empty element.
        ''' </summary>
        Private nOTP_CDEField As String
        Private nOKD_CDEField As String
        Private nOST_CDEField As String
        ''' <summary>
        ''' Date bounds serialize as xs:dateTime with a time part, so a bound built from a plain
        ''' calendar value goes out at midnight.
        ''' </summary>
        Private oCR_DTE_FRMField As Date
        ''' <summary>
        ''' While this flag is False, OCR_DTE_FRM is dropped even if a Date was assigned to it.
        ''' </summary>
        Private oCR_DTE_FRMFieldSpecified As Boolean
        ''' <summary>
        ''' Each bound has its own flag. Setting only OCR_DTE_TOSpecified to True, for example,
        ''' yields a filter with a single OCR_DTE_TO element.
        ''' </summary>
        Private oCR_DTE_TOField As Date
        Private oCR_DTE_TOFieldSpecified As Boolean
        ''' <summary>
        ''' A Date cannot hold Nothing, so assigning Nothing to CRE_DTE_FRM stores Date.MinValue
        ''' instead; only the Specified flag can clear a bound.
        ''' </summary>
        Private cRE_DTE_FRMField As Date
        Private cRE_DTE_FRMFieldSpecified As Boolean
        Private cRE_DTE_TOField As Date
        Private cRE_DTE_TOFieldSpecified As Boolean
        ''' <summary>
        ''' On deserialization each flag is set True only for elements actually present, so a parsed
        ''' filter still shows which bounds were given.
        ''' </summary>
        Private uSR_UPD_DTE_FRMField As Date
        Private uSR_UPD_DTE_FRMFieldSpecified As Boolean
        Private uSR_UPD_DTE_TOField As Date
        Private uSR_UPD_DTE_TOFieldSpecified As Boolean
        ''' <summary>
        ''' From here on the criteria are strings again; setting one back to Nothing removes it from
        ''' the next serialization.
        ''' </summary>
        Private rEF_NBRField As String
        Private aNML_MRK_NBRField As String
        Private aNTP_CDEField As String
        Private pATY_CDEField As String
        Private fCLT_CDEField As String
        Private sNUN_CDEField As String
        Private pATP_CDEField As String
        Private fATP_CDEField As String

        Public Property NOTF_ID As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set(value As Long)
                Me.nOTF_IDField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer pairs this flag with NOTF_ID solely through the name NOTF_IDSpecified, so
        ''' the two must be renamed together. XmlIgnore keeps the flag out of the XML.
        ''' </summary>
        <XmlIgnore()>
        Public Property NOTF_IDSpecified As Boolean
            Get
                Return Me.nOTF_IDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nOTF_IDFieldSpecified = value
            End Set
        End Property

        Public Property NOTP_CDE As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set(value As String)
                Me.nOTP_CDEField = value
            End Set
        End Property

        Public Property NOKD_CDE As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set(value As String)
                Me.nOKD_CDEField = value
            End Set
        End Property

        Public Property NOST_CDE As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set(value As String)
                Me.nOST_CDEField = value
            End Set
        End Property

        Public Property OCR_DTE_FRM As Date
            Get
                Return Me.oCR_DTE_FRMField
            End Get
            Set(value As Date)
                Me.oCR_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Value and flag must be changed together: setting OCR_DTE_FRMSpecified True without
        ''' assigning a Date sends Date.MinValue as the bound.
        ''' </summary>
        <XmlIgnore()>
        Public Property OCR_DTE_FRMSpecified As Boolean
            Get
                Return Me.oCR_DTE_FRMFieldSpecified
            End Get
            Set(value As Boolean)
                Me.oCR_DTE_FRMFieldSpecified = value
            End Set
        End Property

        Public Property OCR_DTE_TO As Date
            Get
                Return Me.oCR_DTE_TOField
            End Get
            Set(value As Date)
                Me.oCR_DTE_TOField = value
            End Set
        End Property

        <XmlIgnore()>
        Public Property OCR_DTE_TOSpecified As Boolean
            Get
                Return Me.oCR_DTE_TOFieldSpecified
            End Get
            Set(value As Boolean)
                Me.oCR_DTE_TOFieldSpecified = value
            End Set
        End Property

        Public Property CRE_DTE_FRM As Date
            Get
                Return Me.cRE_DTE_FRMField
            End Get
            Set(value As Date)
                Me.cRE_DTE_FRMField = value
            End Set
        End Property

        <XmlIgnore()>
        Public Property CRE_DTE_FRMSpecified As Boolean
            Get
                Return Me.cRE_DTE_FRMFieldSpecified
            End Get
            Set(value As Boolean)
                Me.cRE_DTE_FRMFieldSpecified = value
            End Set
        End Property

        Public Property CRE_DTE_TO As Date
            Get
                Return Me.cRE_DTE_TOField
            End Get
            Set(value As Date)
                Me.cRE_DTE_TOField = value
            End Set
        End Property

        <XmlIgnore()>
        Public Property CRE_DTE_TOSpecified As Boolean
            Get
                Return Me.cRE_DTE_TOFieldSpecified
            End Get
            Set(value As Boolean)
                Me.cRE_DTE_TOFieldSpecified = value
            End Set
        End Property

        Public Property USR_UPD_DTE_FRM As Date
            Get
                Return Me.uSR_UPD_DTE_FRMField
            End Get
            Set(value As Date)
                Me.uSR_UPD_DTE_FRMField = value
            End Set
        End Property

        <XmlIgnore()>
        Public Property USR_UPD_DTE_FRMSpecified As Boolean
            Get
                Return Me.uSR_UPD_DTE_FRMFieldSpecified
            End Get
            Set(value As Boolean)
                Me.uSR_UPD_DTE_FRMFieldSpecified = value
            End Set
        End Property

        Public Property USR_UPD_DTE_TO As Date
            Get
                Return Me.uSR_UPD_DTE_TOField
            End Get
            Set(value As Date)
                Me.uSR_UPD_DTE_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' USR_UPD_DTE_TOSpecified is independent of USR_UPD_DTE_FRMSpecified. Nothing here
        ''' compares the two bounds, so their order is left to the caller.
        ''' </summary>
        <XmlIgnore()>
        Public Property USR_UPD_DTE_TOSpecified As Boolean
            Get
                Return Me.uSR_UPD_DTE_TOFieldSpecified
            End Get
            Set(value As Boolean)
                Me.uSR_UPD_DTE_TOFieldSpecified = value
            End Set
        End Property

        Public Property REF_NBR As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set(value As String)
                Me.rEF_NBRField = value
            End Set
        End Property

        Public Property ANML_MRK_NBR As String
            Get
                Return Me.aNML_MRK_NBRField
            End Get
            Set(value As String)
                Me.aNML_MRK_NBRField = value
            End Set
        End Property

        Public Property ANTP_CDE As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set(value As String)
                Me.aNTP_CDEField = value
            End Set
        End Property

        Public Property PATY_CDE As String
            Get
                Return Me.pATY_CDEField
            End Get
            Set(value As String)
                Me.pATY_CDEField = value
            End Set
        End Property

        Public Property FCLT_CDE As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set(value As String)
                Me.fCLT_CDEField = value
            End Set
        End Property

        Public Property SNUN_CDE As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set(value As String)
                Me.sNUN_CDEField = value
            End Set
        End Property

        Public Property PATP_CDE As String
            Get
                Return Me.pATP_CDEField
            End Get
            Set(value As String)
                Me.pATP_CDEField = value
            End Set
        End Property

        Public Property FATP_CDE As String
            Get
                Return Me.fATP_CDEField
            End Get
            Set(value As String)
                Me.fATP_CDEField = value
            End Set
        End Property

    End Class

End Namespace
