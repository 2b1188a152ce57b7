' Describes one ProductionUnit filter inside ProductionUnitOverviewExportRequest, as anonymous
' content in that request's namespace. String criteria, including the FCLT_ group, are written
' only when non-Nothing. The two update Date bounds and the Long PRUN_IDX cannot be Nothing. Each
' therefore has an XmlIgnore'd Specified flag that the serializer checks by name, and each is sent
' only when its flag is True.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(AnonymousType:=True, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitOverviewExportRequestSchema")>
    Public Class ProductionUnitOverviewExportRequestProductionUnit

        ''' <summary>
        ''' Example: setting only REF_NBR produces a ProductionUnit element with a single REF_NBR
        ''' child.
        ''' </summary>
        Private rEF_NBRField As String
        Private pRC_REF_NBRField As String
        Private pUTP_CDEField As String

        ''' <summary>
        ''' The FCLT_ strings are independent criteria like the others; setting one does not require
        ''' the rest.
        ''' </summary>
        Private fCLT_CDEField As String
        Private fCLT_NAMField As String
        Private fCLT_REF_NBRField As String
        Private fCLT_EXT_REF_NBRField As String
        Private fCLT_ZIPField As String
        Private aNTP_CDEField As String

        ''' <summary>
        ''' Each update bound is paired with its own flag, so one end of the window can be sent
        ''' without the other. Assigning a Date without its flag sends nothing.
        ''' </summary>
        Private uPD_DTE_FRMField As Date
        Private uPD_DTE_FRMFieldSpecified As Boolean
        ''' <summary>
        ''' Bounds are written as xs:dateTime, carrying the time of day of the assigned value.
        ''' </summary>
        Private uPD_DTE_TOField As Date
        Private uPD_DTE_TOFieldSpecified As Boolean

        Private pATY_CDE_RSPField As String

        ''' <summary>
        ''' PRUN_IDX is a Long whose default 0 cannot be told apart from a real 0, so
        ''' PRUN_IDXSpecified decides whether the element is written at all.
        ''' </summary>
        Private pRUN_IDXField As Long
        ''' <summary>
        ''' Example: PRUN_IDX = 7 with PRUN_IDXSpecified True writes a PRUN_IDX element holding 7;
        ''' with the flag left False, the filter carries no PRUN_IDX.
        ''' </summary>
        Private pRUN_IDXFieldSpecified As Boolean

        Public Property REF_NBR As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set(value As String)
                Me.rEF_NBRField = value
            End Set
        End Property

        Public Property PRC_REF_NBR As String
            Get
                Return Me.pRC_REF_NBRField
            End Get
            Set(value As String)
                Me.pRC_REF_NBRField = value
            End Set
        End Property

        Public Property PUTP_CDE As String
            Get
                Return Me.pUTP_CDEField
            End Get
            Set(value As String)
                Me.pUTP_CDEField = value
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

        Public Property FCLT_NAM As String
            Get
                Return Me.fCLT_NAMField
            End Get
            Set(value As String)
                Me.fCLT_NAMField = value
            End Set
        End Property

        Public Property FCLT_REF_NBR As String
            Get
                Return Me.fCLT_REF_NBRField
            End Get
            Set(value As String)
                Me.fCLT_REF_NBRField = value
            End Set
        End Property

        Public Property FCLT_EXT_REF_NBR As String
            Get
                Return Me.fCLT_EXT_REF_NBRField
            End Get
            Set(value As String)
                Me.fCLT_EXT_REF_NBRField = value
            End Set
        End Property

        Public Property FCLT_ZIP As String
            Get
                Return Me.fCLT_ZIPField
            End Get
            Set(value As String)
                Me.fCLT_ZIPField = value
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

        Public Property UPD_DTE_FRM As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set(value As Date)
                Me.uPD_DTE_FRMField = value
            End Set
        End Property

        ''' <summary>
        ''' Linked to UPD_DTE_FRM by name. XmlIgnore stops it from appearing as an element, and
        ''' deserialization sets it True only if UPD_DTE_FRM was present.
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

        Public Property UPD_DTE_TO As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set(value As Date)
                Me.uPD_DTE_TOField = value
            End Set
        End Property

        <XmlIgnore()>
        Public Property UPD_DTE_TOSpecified As Boolean
            Get
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set(value As Boolean)
                Me.uPD_DTE_TOFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' PATY_CDE_RSP is an ordinary string criterion with no flag; Nothing leaves it out.
        ''' </summary>
        Public Property PATY_CDE_RSP As String
            Get
                Return Me.pATY_CDE_RSPField
            End Get
            Set(value As String)
                Me.pATY_CDE_RSPField = value
            End Set
        End Property

        Public Property PRUN_IDX As Long
            Get
                Return Me.pRUN_IDXField
            End Get
            Set(value As Long)
                Me.pRUN_IDXField = value
            End Set
        End Property

        ''' <summary>
        ''' Renaming PRUN_IDX or this flag on its own breaks the Specified pairing, and PRUN_IDX
        ''' would then always be written.
        ''' </summary>
        <XmlIgnore()>
        Public Property PRUN_IDXSpecified As Boolean
            Get
                Return Me.pRUN_IDXFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pRUN_IDXFieldSpecified = value
            End Set
        End Property

    End Class

End Namespace
