' Maps the notification overview export reply for XmlSerializer. Each result row is read from a
' Notification child element into a NotificationOverviewExportNotification, and the call's status
' and return information come from string attributes on the reply element. The reply uses its own
' namespace, distinct from the request schema's.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportNotificationOverview/NotificationOverviewExport")>
    Public Class NotificationOverviewExport

        ''' <summary>
        ''' Filled with one entry per Notification element, in document order.
        ''' </summary>
        Private notificationField() As NotificationOverviewExportNotification
        ''' <summary>
        ''' The status and return fields are Strings, so codes arrive exactly as sent and any
        ''' numeric comparison is up to the caller. An absent attribute leaves its field Nothing.
        ''' </summary>
        Private statusCodeField As String
        Private statusMessageField As String
        ''' <summary>
        ''' ReturnCode and ReturnMessage are read independently of StatusCode and StatusMessage;
        ''' nothing here ties one pair to the other.
        ''' </summary>
        Private returnCodeField As String
        Private returnMessageField As String

        <XmlElement("Notification")>
        Public Property Notification As NotificationOverviewExportNotification()
            Get
                Return Me.notificationField
            End Get
            Set(value As NotificationOverviewExportNotification())
                Me.notificationField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property StatusCode As String
            Get
                Return Me.statusCodeField
            End Get
            Set(value As String)
                Me.statusCodeField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property StatusMessage As String
            Get
                Return Me.statusMessageField
            End Get
            Set(value As String)
                Me.statusMessageField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property ReturnCode As String
            Get
                Return Me.returnCodeField
            End Get
            Set(value As String)
                Me.returnCodeField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property ReturnMessage As String
            Get
                Return Me.returnMessageField
            End Get
            Set(value As String)
                Me.returnMessageField = value
            End Set
        End Property
    End Class

End Namespace
