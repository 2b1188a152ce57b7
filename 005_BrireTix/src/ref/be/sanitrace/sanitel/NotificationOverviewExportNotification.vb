' Holds one row of the notification overview reply. Every property maps to a child element with no
' Specified flag, so the serializer copies each element straight into its field. Absent strings
' stay Nothing, while the Date and Decimal fields keep their type defaults.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(AnonymousType:=True, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportNotificationOverview/NotificationOverviewExport")>
    Public Class NotificationOverviewExportNotification

        ''' <summary>
        ''' NOTF_ID is a String in the reply but a Long in
        ''' NotificationOverviewExportRequestNotification. Reusing it as a filter therefore needs a
        ''' conversion, which fails for non-numeric text.
        ''' </summary>
        Private nOTF_IDField As String
        Private nOTP_CDEField As String
        ''' <summary>
        ''' Read as xs:dateTime. A missing element leaves Date.MinValue, which cannot be told apart
        ''' from that value actually being sent.
        ''' </summary>
        Private oCR_DTEField As Date
        Private aNTP_CDEField As String
        Private rEF_NBRField As String
        ''' <summary>
        ''' Decimal keeps a fractional value exactly; a missing element reads as 0, the same as an
        ''' explicit 0.
        ''' </summary>
        Private aNM_CNTField As Decimal
        Private nOKD_CDEField As String
        Private nOST_CDEField As String
        ''' <summary>
        ''' The remaining code and reference fields are taken as strings exactly as the serializer
        ''' reads them, and nothing here validates them.
        ''' </summary>
        Private aNML_REF_NBRField As String
        Private sNUN_CDEField As String

        Public Property NOTF_ID() As String
            Get
                Return Me.nOTF_IDField
            End Get
            Set(ByVal value As String)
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

        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set(ByVal value As Date)
                Me.oCR_DTEField = value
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

        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set(ByVal value As String)
                Me.rEF_NBRField = value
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

        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set(ByVal value As String)
                Me.aNML_REF_NBRField = value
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

End Namespace
