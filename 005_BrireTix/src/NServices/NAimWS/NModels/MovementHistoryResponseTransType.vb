' Describes an animal's movement history as returned by the service.
' MovementHistoryResponseTransType carries the tag number, herd of origin, status and error text,
' and holds a list of MovementsData entries. Each entry is a from/to identifier pair with roles
' and an optional date. The classes hold no logic; XmlSerializer fills them through their
' properties, using the XmlElement names to match child elements.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class MovementsData

        Private movedFromIdField As String

        Private movedToIdField As String

        ''' <summary>
        ''' The field is declared as Nullable(Of DateTime) while the property says Nullable(Of
        ''' Date); in VB these are the same type, so no conversion happens.
        ''' </summary>
        Private movementDateField As Nullable(Of DateTime)

        Private movedFromRoleField As String

        Private movedToRoleField As String

        <XmlElement("movedFromId")>
        Public Property movedFromId() As String
            Get
                Return Me.movedFromIdField
            End Get
            Set(value As String)
                Me.movedFromIdField = value
            End Set
        End Property

        <XmlElement("movedToId")>
        Public Property movedToId() As String
            Get
                Return Me.movedToIdField
            End Get
            Set(value As String)
                Me.movedToIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Stays Nothing when the movement element carries no movementDate.
        ''' </summary>
        <XmlElement("movementDate")>
        Public Property movementDate() As Nullable(Of Date)
            Get
                Return Me.movementDateField
            End Get
            Set(value As Nullable(Of Date))
                Me.movementDateField = value
            End Set
        End Property

        ''' <summary>
        ''' The property names start in upper case, but XmlElement pins the element names to
        ''' movedFromRole and movedToRole, so the XML keeps lower-case names.
        ''' </summary>
        <XmlElement("movedFromRole")>
        Public Property MovedFromRole() As String
            Get
                Return movedFromRoleField
            End Get
            Set(value As String)
                movedFromRoleField = value
            End Set
        End Property

        <XmlElement("movedToRole")>
        Public Property MovedToRole() As String
            Get
                Return movedToRoleField
            End Get
            Set(value As String)
                movedToRoleField = value
            End Set
        End Property

    End Class


    Public Class MovementHistoryResponseTransType

        Private tagNumField As String

        Private herdOfOriginField As String

        Private statusField As String

        Private amsErrorField As String

        Private movementsDataField As List(Of MovementsData)

        Public Sub New()
            MyBase.New()
            ' Starting with an empty list means a history with no movements yields zero entries,
            ' not Nothing, and code can loop over it directly.
            Me.movementsDataField = New List(Of MovementsData)()
        End Sub

        Public Property tagNum() As String
            Get
                Return Me.tagNumField
            End Get
            Set(value As String)
                Me.tagNumField = value
            End Set
        End Property

        Public Property herdOfOrigin() As String
            Get
                Return Me.herdOfOriginField
            End Get
            Set(value As String)
                Me.herdOfOriginField = value
            End Set
        End Property

        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property amsError() As String
            Get
                Return Me.amsErrorField
            End Get
            Set(value As String)
                Me.amsErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' Each movement appears as its own movementsData element at this level, with no enclosing
        ''' list element.
        ''' </summary>
        <XmlElement("movementsData")>
        Public Property movementsData() As List(Of MovementsData)
            Get
                Return Me.movementsDataField
            End Get
            Set(value As List(Of MovementsData))
                Me.movementsDataField = value
            End Set
        End Property
    End Class
End Namespace
