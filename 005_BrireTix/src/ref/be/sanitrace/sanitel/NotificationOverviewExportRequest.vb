' Models the notification overview export request for XmlSerializer. Each
' NotificationOverviewExportRequestNotification supplies filter criteria as one Notification child
' element. The identity, delegation, language and optional ResultIndex values travel as
' attributes. Its structure matches the other overview requests, differing only in the element
' name and namespace.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/NotificationOverviewExportSchema")>
    Public Class NotificationOverviewExportRequest

        ''' <summary>
        ''' Each array entry is serialized as a sibling Notification element, so a request with
        ''' several entries carries several criteria blocks side by side.
        ''' </summary>
        Private notificationField() As NotificationOverviewExportRequestNotification
        Private userField As String
        Private securityTokenField As String
        ''' <summary>
        ''' This Integer attribute is sent only when ResultIndexSpecified is True; while the flag is
        ''' False, even a nonzero value such as 50 is dropped from the XML.
        ''' </summary>
        Private resultIndexField As Integer
        ''' <summary>
        ''' The backing flag for the Specified convention defaults to False, so a freshly built
        ''' request never sends ResultIndex.
        ''' </summary>
        Private resultIndexFieldSpecified As Boolean
        Private onBehalfRoleField As String
        Private onBehalfEntityField As String
        Private userLanguageField As String

        <XmlElement("Notification")>
        Public Property Notification As NotificationOverviewExportRequestNotification()
            Get
                Return Me.notificationField
            End Get
            Set(value As NotificationOverviewExportRequestNotification())
                Me.notificationField = value
            End Set
        End Property

        ''' <summary>
        ''' Missing string attributes deserialize as Nothing, and Nothing values are not written, so
        ''' a round trip keeps them unset.
        ''' </summary>
        <XmlAttribute()>
        Public Property User As String
            Get
                Return Me.userField
            End Get
            Set(value As String)
                Me.userField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property SecurityToken As String
            Get
                Return Me.securityTokenField
            End Get
            Set(value As String)
                Me.securityTokenField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property ResultIndex As Integer
            Get
                Return Me.resultIndexField
            End Get
            Set(value As Integer)
                Me.resultIndexField = value
            End Set
        End Property

        ''' <summary>
        ''' Named ResultIndex plus Specified so the serializer links the two; XmlIgnore stops the
        ''' flag itself from appearing as an attribute.
        ''' </summary>
        <XmlIgnore()>
        Public Property ResultIndexSpecified As Boolean
            Get
                Return Me.resultIndexFieldSpecified
            End Get
            Set(value As Boolean)
                Me.resultIndexFieldSpecified = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property OnBehalfRole As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set(value As String)
                Me.onBehalfRoleField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property OnBehalfEntity As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set(value As String)
                Me.onBehalfEntityField = value
            End Set
        End Property

        <XmlAttribute()>
        Public Property UserLanguage As String
            Get
                Return Me.userLanguageField
            End Get
            Set(value As String)
                Me.userLanguageField = value
            End Set
        End Property

    End Class

End Namespace
