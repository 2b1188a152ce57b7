' Holds a herd-profile reply read from XML: a status, species and business identifiers, an error
' text and the list of animals returned for the herd. Each member is a pass-through property over
' a private field, so the class carries data and applies no checks.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class HerdProfileDetailsResponseType

        Private statusField As String

        Private speciesIdField As Integer

        Private speciesIdFieldSpecified As Boolean

        Private businessIdField As String

        Private herdProfileAnimalField As List(Of HerdProfileAnimalType)

        Private amsErrorField As String

        Public Sub New()
            MyBase.New()
            ' Creating the list here means a reply with no animal elements yields an empty list
            ' rather than Nothing, and callers can Add without a null check.
            Me.herdProfileAnimalField = New List(Of HerdProfileAnimalType)()
        End Sub

        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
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

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, but XmlSerializer pairs it with speciesId by
        ''' name: it decides whether speciesId is written and is set when the element is read, so 0
        ''' with the flag False means no species was sent.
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

        Public Property businessId() As String
            Get
                Return Me.businessIdField
            End Get
            Set(value As String)
                Me.businessIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Having no XmlElement attribute, this list maps to one wrapping herdProfileAnimal element
        ''' whose children are the individual animals.
        ''' </summary>
        Public Property herdProfileAnimal() As List(Of HerdProfileAnimalType)
            Get
                Return Me.herdProfileAnimalField
            End Get
            Set(value As List(Of HerdProfileAnimalType))
                Me.herdProfileAnimalField = value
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
    End Class
End Namespace
