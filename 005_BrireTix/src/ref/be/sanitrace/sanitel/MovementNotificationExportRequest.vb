' Models the movement notification export request for XmlSerializer. The movement IDs become a run
' of Movement child elements, each holding one MovementNotificationExportRequestMovement. The
' caller's user, security token, on-behalf role and entity, and language become attributes of the
' request element. Callers only fill properties, and nothing here checks them; unlike the overview
' requests, this one has no ResultIndex.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' The XmlType namespace qualifies this type's child elements.
    ''' MovementNotificationExportRequestMovement declares the same namespace, so the nested ID
    ''' elements land in it too.
    ''' </summary>
    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationExportRequestSchema")>
    Public Class MovementNotificationExportRequest

        ''' <summary>
        ''' XmlElement flattens the array into repeated Movement elements with no wrapper; a Nothing
        ''' or empty array writes none.
        ''' </summary>
        Private movementField() As MovementNotificationExportRequestMovement
        ''' <summary>
        ''' Each string attribute is left off the element while its value is Nothing, so unset
        ''' credentials simply do not appear in the XML.
        ''' </summary>
        Private userField As String
        Private securityTokenField As String
        Private onBehalfRoleField As String
        Private onBehalfEntityField As String
        Private userLanguageField As String

        <XmlElement("Movement")>
        Public Property Movement As MovementNotificationExportRequestMovement()
            Get
                Return Me.movementField
            End Get
            Set(value As MovementNotificationExportRequestMovement())
                Me.movementField = value
            End Set
        End Property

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
