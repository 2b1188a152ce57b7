' Describes one Party filter inside PartyOverviewExportRequest, serialized as the anonymous
' content of a Party element in the same namespace. Apart from a pair of update Date bounds, every
' criterion is a String that is written only when non-Nothing. A caller therefore builds a filter
' by setting just the properties it wants. The two Date bounds use XmlIgnore'd Specified flags
' instead, and each bound is sent independently of the other.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(AnonymousType:=True, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PartyOverviewExportRequestSchema")>
    Public Class PartyOverviewExportRequestParty

        ''' <summary>
        ''' An empty string is not the same as Nothing here: it still writes an empty PATP_CDE
        ''' element.
        ''' </summary>
        Private pATP_CDEField As String
        Private cDEField As String
        ''' <summary>
        ''' Example: a filter with only NAM set serializes to a Party element holding a single NAM
        ''' child, and every other string stays out.
        ''' </summary>
        Private nAMField As String
        Private rEF_NBRField As String
        Private eXT_REF_NBRField As String
        Private sTRField As String
        Private zIPField As String
        ''' <summary>
        ''' CTRY_CDE, VAT_NBR and TPH are plain strings; no format is checked before serialization.
        ''' </summary>
        Private cTRY_CDEField As String
        Private vAT_NBRField As String
        Private tPHField As String
        Private rLM_RGS_NBRField As String
        ''' <summary>
        ''' The update window holds the only value-typed criteria. Each bound is written only when
        ''' its Specified flag is True, so a Date value alone never reaches the XML.
        ''' </summary>
        Private uPD_DTE_FRMField As Date
        ''' <summary>
        ''' Example: UPD_DTE_FRM set with UPD_DTE_FRMSpecified = True and UPD_DTE_TOSpecified left
        ''' False sends only UPD_DTE_FRM, whatever UPD_DTE_TO holds.
        ''' </summary>
        Private uPD_DTE_FRMFieldSpecified As Boolean
        Private uPD_DTE_TOField As Date
        Private uPD_DTE_TOFieldSpecified As Boolean
        Private pATY_PAST_CDEField As String

        Public Property PATP_CDE As String
            Get
                Return Me.pATP_CDEField
            End Get
            Set(value As String)
                Me.pATP_CDEField = value
            End Set
        End Property

        Public Property CDE As String
            Get
                Return Me.cDEField
            End Get
            Set(value As String)
                Me.cDEField = value
            End Set
        End Property

        Public Property NAM As String
            Get
                Return Me.nAMField
            End Get
            Set(value As String)
                Me.nAMField = value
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

        Public Property EXT_REF_NBR As String
            Get
                Return Me.eXT_REF_NBRField
            End Get
            Set(value As String)
                Me.eXT_REF_NBRField = value
            End Set
        End Property

        Public Property STR As String
            Get
                Return Me.sTRField
            End Get
            Set(value As String)
                Me.sTRField = value
            End Set
        End Property

        Public Property ZIP As String
            Get
                Return Me.zIPField
            End Get
            Set(value As String)
                Me.zIPField = value
            End Set
        End Property

        Public Property CTRY_CDE As String
            Get
                Return Me.cTRY_CDEField
            End Get
            Set(value As String)
                Me.cTRY_CDEField = value
            End Set
        End Property

        Public Property VAT_NBR As String
            Get
                Return Me.vAT_NBRField
            End Get
            Set(value As String)
                Me.vAT_NBRField = value
            End Set
        End Property

        Public Property TPH As String
            Get
                Return Me.tPHField
            End Get
            Set(value As String)
                Me.tPHField = value
            End Set
        End Property

        Public Property RLM_RGS_NBR As String
            Get
                Return Me.rLM_RGS_NBRField
            End Get
            Set(value As String)
                Me.rLM_RGS_NBRField = value
            End Set
        End Property

        Public Property UPD_DTE_FRM As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set(value As Date)
                Me.uPD_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Must keep the exact name UPD_DTE_FRMSpecified to stay linked to UPD_DTE_FRM; XmlIgnore
        ''' stops it from being written as an element of its own.
        ''' </summary>
        <XmlIgnore()>
        Public Property UPD_DTE_FRMSpecified As Boolean
            Get
                Return Me.uPD_DTE_FRMFieldSpecified
            End Get
            Set(value As Boolean)
                Me.uPD_DTE_FRMFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as xs:dateTime, so the time of day in the assigned value is sent too, not
        ''' just the calendar day.
        ''' </summary>
        Public Property UPD_DTE_TO As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set(value As Date)
                Me.uPD_DTE_TOField = value
            End Set
        End Property

        ''' <summary>
        ''' On deserialization this becomes True only when an UPD_DTE_TO element was present;
        ''' otherwise UPD_DTE_TO holds Date.MinValue.
        ''' </summary>
        <XmlIgnore()>
        Public Property UPD_DTE_TOSpecified As Boolean
            Get
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set(value As Boolean)
                Me.uPD_DTE_TOFieldSpecified = value
            End Set
        End Property

        Public Property PATY_PAST_CDE As String
            Get
                Return Me.pATY_PAST_CDEField
            End Get
            Set(value As String)
                Me.pATY_PAST_CDEField = value
            End Set
        End Property

    End Class

End Namespace
