' Holds a single movement ID as the anonymous content of each Movement element in
' MovementNotificationExportRequest.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    <DebuggerStepThrough(), DesignerCategory("code"), XmlType(AnonymousType:=True, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationExportRequestSchema")>
    Public Class MovementNotificationExportRequestMovement

        ''' <summary>
        ''' A Long has no Specified partner here, so an unassigned ID is still written as 0.
        ''' </summary>
        Private idField As Long

        Public Property ID As Long
            Get
                Return Me.idField
            End Get
            Set(value As Long)
                Me.idField = value
            End Set
        End Property

    End Class

End Namespace
