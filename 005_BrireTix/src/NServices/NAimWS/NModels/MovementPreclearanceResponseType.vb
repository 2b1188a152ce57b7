' Top level of a movement preclearance reply: header status, species, business, country and export
' type, an error text, header-level irregularities and one entry per animal checked. The
' per-animal entries are MovementPreclearanceAnimalResponseType objects, which carry their own
' irregularities and test data beneath this header.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class MovementPreclearanceResponseType

        Private headerStatusField As String

        ''' <summary>
        ''' A plain Integer with no Specified companion, so it is always written and reads 0 when
        ''' the reply omits it.
        ''' </summary>
        Private speciesIdField As Integer

        Private businessIdField As String

        Private countryCodeField As String

        Private exportTypeIndField As String

        Private amsErrorField As String

        Private aimIrregField As List(Of Irregularity)

        Private movementPreclearanceAnimalResponseField As List(Of MovementPreclearanceAnimalResponseType)

        Public Sub New()
            MyBase.New()
            Me.movementPreclearanceAnimalResponseField = New List(Of MovementPreclearanceAnimalResponseType)()
            ' The lists start empty, so missing elements give empty collections rather than
            ' Nothing.
            Me.aimIrregField = New List(Of Irregularity)()
        End Sub

        Public Property headerStatus() As String
            Get
                Return Me.headerStatusField
            End Get
            Set(value As String)
                Me.headerStatusField = value
            End Set
        End Property

        Public Property speciesId() As Integer
            Get
                Return Me.speciesIdField
            End Get
            Set(value As Integer)
                Me.speciesIdField = value
            End Set
        End Property

        Public Property businessId() As String
            Get
                Return Me.businessIdField
            End Get
            Set(value As String)
                Me.businessIdField = value
            End Set
        End Property

        Public Property countryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set(value As String)
                Me.countryCodeField = value
            End Set
        End Property

        Public Property exportTypeInd() As String
            Get
                Return Me.exportTypeIndField
            End Get
            Set(value As String)
                Me.exportTypeIndField = value
            End Set
        End Property

        ''' <summary>
        ''' The property is typed as Object, but the attribute tells XmlSerializer that the amsError
        ''' element holds a string. The setter stores the value in a String field, so reads return
        ''' that string or Nothing.
        ''' </summary>
        <XmlElementAttribute(GetType(String), ElementName:="amsError")>
        Public Property amsError() As Object
            Get
                Return Me.amsErrorField
            End Get
            Set(value As Object)
                Me.amsErrorField = Value
            End Set
        End Property

        ''' <summary>
        ''' No XmlElement here, so header irregularities sit inside one aimIrreg wrapper element,
        ''' unlike the animal-level list, which repeats aimIrreg elements directly.
        ''' </summary>
        Public Property aimIrreg() As List(Of Irregularity)
            Get
                Return Me.aimIrregField
            End Get
            Set(value As List(Of Irregularity))
                Me.aimIrregField = value
            End Set
        End Property

        ''' <summary>
        ''' Each checked animal is a repeated movementPreclearanceAnimalResponse element at this
        ''' level.
        ''' </summary>
        <XmlElementAttribute("movementPreclearanceAnimalResponse")>
        Public Property movementPreclearanceAnimalResponse() As List(Of MovementPreclearanceAnimalResponseType)
            Get
                Return Me.movementPreclearanceAnimalResponseField
            End Get
            Set(value As List(Of MovementPreclearanceAnimalResponseType))
                Me.movementPreclearanceAnimalResponseField = value
            End Set
        End Property

    End Class
End Namespace
