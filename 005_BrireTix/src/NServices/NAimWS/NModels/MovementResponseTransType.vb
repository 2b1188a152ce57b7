' Header of a movement reply: species, lot number, inward and onward movement references, a
' software identifier, header status, tag count and error text. These are followed by header-level
' irregularities and one MovementTagResponseType per tag. The speciesId and numTags integers each
' pair with an XmlIgnore'd Specified flag, which XmlSerializer consults to tell a sent zero from
' an absent value. Apart from that pairing, every property just reads or writes its field.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class MovementResponseTransType

        Private speciesIdField As Integer

        ''' <summary>
        ''' False until set by the caller or by the serializer finding a speciesId element; while it
        ''' is False, speciesId is left out of serialized output.
        ''' </summary>
        Private speciesIdFieldSpecified As Boolean

        Private lotNumField As String

        Private inwardMovementRefIdField As String

        Private onwardMovementRefIdField As String

        Private softwareIdField As String

        Private headerStatusField As String

        Private numTagsField As Integer

        ''' <summary>
        ''' Plays the same role for numTags: a count of 0 with this flag False means the reply sent
        ''' no count at all.
        ''' </summary>
        Private numTagsFieldSpecified As Boolean

        Private amsErrorField As String

        Private aimIrregField As List(Of Irregularity)

        Private moveTagResponseField As List(Of MovementTagResponseType)

        Public Sub New()
            MyBase.New()
            Me.moveTagResponseField = New List(Of MovementTagResponseType)()
            ' Both lists exist from construction, so a reply without tag or irregularity elements
            ' yields empty lists.
            Me.aimIrregField = New List(Of Irregularity)()
        End Sub

        Public Property speciesId() As Integer
            Get
                Return Me.speciesIdField
            End Get
            Set(value As Integer)
                Me.speciesIdField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; only its naming pairing with speciesId
        ''' makes the serializer use it.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property speciesIdSpecified() As Boolean
            Get
                Return Me.speciesIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.speciesIdFieldSpecified = value
            End Set
        End Property

        Public Property lotNum() As String
            Get
                Return Me.lotNumField
            End Get
            Set(value As String)
                Me.lotNumField = value
            End Set
        End Property

        Public Property inwardMovementRefId() As String
            Get
                Return Me.inwardMovementRefIdField
            End Get
            Set(value As String)
                Me.inwardMovementRefIdField = value
            End Set
        End Property

        Public Property onwardMovementRefId() As String
            Get
                Return Me.onwardMovementRefIdField
            End Get
            Set(value As String)
                Me.onwardMovementRefIdField = value
            End Set
        End Property

        Public Property softwareId() As String
            Get
                Return Me.softwareIdField
            End Get
            Set(value As String)
                Me.softwareIdField = value
            End Set
        End Property

        Public Property headerStatus() As String
            Get
                Return Me.headerStatusField
            End Get
            Set(value As String)
                Me.headerStatusField = value
            End Set
        End Property

        Public Property numTags() As Integer
            Get
                Return Me.numTagsField
            End Get
            Set(value As Integer)
                Me.numTagsField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same Specified naming rule as speciesIdSpecified, binding this flag to
        ''' numTags.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property numTagsSpecified() As Boolean
            Get
                Return Me.numTagsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.numTagsFieldSpecified = value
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
        ''' Irregularities appear as repeated aimIrreg elements directly under the header.
        ''' </summary>
        <XmlElement("aimIrreg")>
        Public Property aimIrreg() As List(Of Irregularity)
            Get
                Return Me.aimIrregField
            End Get
            Set(value As List(Of Irregularity))
                Me.aimIrregField = value
            End Set
        End Property

        ''' <summary>
        ''' Each tag result is a repeated moveTagResponse element under the header, kept in document
        ''' order in the list.
        ''' </summary>
        <XmlElement("moveTagResponse")>
        Public Property moveTagResponse() As List(Of MovementTagResponseType)
            Get
                Return Me.moveTagResponseField
            End Get
            Set(value As List(Of MovementTagResponseType))
                Me.moveTagResponseField = value
            End Set
        End Property

    End Class
End Namespace
