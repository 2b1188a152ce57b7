' Holds the result for one tag in a movement reply. It stores the tag's status, identifiers, birth
' date, breed, sex and herd of origin, dam and maternal-line details, sire breed and export flags.
' It also holds lists of error texts, irregularities and test records, plus a nested movement
' history. Values pass through the properties unchanged. The constructor creates the three lists
' and the history object, so none of them is Nothing on a fresh or deserialized instance unless a
' caller assigns Nothing.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class MovementTagResponseType

        Private statusField As String

        Private tagNumField As String

        Private electronicIdField As String

        ''' <summary>
        ''' Nothing when the reply has no dob element.
        ''' </summary>
        Private dobField As Nullable(Of Date)

        Private breedField As String

        Private sexField As String

        ''' <summary>
        ''' Shares its name with MovementHistoryResponseTransType.herdOfOrigin, but the two are
        ''' stored separately and nothing here keeps them in step.
        ''' </summary>
        Private herdOfOriginField As String

        Private damEventField As String

        Private maternalTagNumField As String

        Private maternalBreedField As String

        Private genMaternalTagNumField As String

        Private genMaternalBreedField As String

        Private tagNumDamField As String

        Private damBreedField As String

        ''' <summary>
        ''' The dam's birth date is nullable in the same way as dob, so a missing value reads as
        ''' Nothing.
        ''' </summary>
        Private damDateOfBirthField As Nullable(Of Date)

        Private sireBreedField As String

        ''' <summary>
        ''' movementAnimalId and softwareAnimalId are stored as plain text beside tagNum and
        ''' electronicId; this class does not relate or check any of these identifiers.
        ''' </summary>
        Private movementAnimalIdField As String

        Private softwareAnimalIdField As String

        ''' <summary>
        ''' animalStatus is a separate value from status above; both are kept as received.
        ''' </summary>
        Private animalStatusField As String

        ''' <summary>
        ''' exportEligible and exportRetestInd are text flags passed through unchanged, as in the
        ''' preclearance animal reply.
        ''' </summary>
        Private exportEligibleField As String

        Private exportRetestIndField As String

        ''' <summary>
        ''' A list rather than a single string, unlike the header classes: every amsError element
        ''' under the tag is collected in order.
        ''' </summary>
        Private amsErrorField As List(Of String)

        Private aimIrregField As List(Of Irregularity)

        Private moveTagTestDataField As List(Of MovementTagTestDataResponse)

        ''' <summary>
        ''' A single nested object, not a list, so at most one movement history is held per tag.
        ''' </summary>
        Private movementHistoryResponseField As MovementHistoryResponseTransType

        Public Sub New()
            MyBase.New()
            ' Creating the history object eagerly means a tag without a movementHistoryResponse
            ' element still holds an empty history. Its fields are Nothing and its movementsData
            ' list is empty, so test those rather than comparing the property with Nothing.
            movementHistoryResponseField = New MovementHistoryResponseTransType()
            Me.moveTagTestDataField = New List(Of MovementTagTestDataResponse)()
            Me.aimIrregField = New List(Of Irregularity)()
            ' The error list starts empty, so a tag with no errors gives Count 0.
            Me.amsErrorField = New List(Of String)()
        End Sub

        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' This tagNum and movementHistoryResponse.tagNum are independent fields; setting one does
        ''' not fill the other.
        ''' </summary>
        Public Property tagNum() As String
            Get
                Return Me.tagNumField
            End Get
            Set(value As String)
                Me.tagNumField = value
            End Set
        End Property

        Public Property electronicId() As String
            Get
                Return Me.electronicIdField
            End Get
            Set(value As String)
                Me.electronicIdField = value
            End Set
        End Property

        Public Property dob() As Nullable(Of Date)
            Get
                Return Me.dobField
            End Get
            Set(value As Nullable(Of Date))
                Me.dobField = value
            End Set
        End Property

        Public Property breed() As String
            Get
                Return Me.breedField
            End Get
            Set(value As String)
                Me.breedField = value
            End Set
        End Property

        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set(value As String)
                Me.sexField = value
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

        Public Property damEvent() As String
            Get
                Return Me.damEventField
            End Get
            Set(value As String)
                Me.damEventField = value
            End Set
        End Property

        Public Property maternalTagNum() As String
            Get
                Return Me.maternalTagNumField
            End Get
            Set(value As String)
                Me.maternalTagNumField = value
            End Set
        End Property

        Public Property maternalBreed() As String
            Get
                Return Me.maternalBreedField
            End Get
            Set(value As String)
                Me.maternalBreedField = value
            End Set
        End Property

        Public Property genMaternalTagNum() As String
            Get
                Return Me.genMaternalTagNumField
            End Get
            Set(value As String)
                Me.genMaternalTagNumField = value
            End Set
        End Property

        Public Property genMaternalBreed() As String
            Get
                Return Me.genMaternalBreedField
            End Get
            Set(value As String)
                Me.genMaternalBreedField = value
            End Set
        End Property

        Public Property tagNumDam() As String
            Get
                Return Me.tagNumDamField
            End Get
            Set(value As String)
                Me.tagNumDamField = value
            End Set
        End Property

        Public Property damBreed() As String
            Get
                Return Me.damBreedField
            End Get
            Set(value As String)
                Me.damBreedField = value
            End Set
        End Property

        Public Property damDateOfBirth() As Nullable(Of Date)
            Get
                Return Me.damDateOfBirthField
            End Get
            Set(value As Nullable(Of Date))
                Me.damDateOfBirthField = value
            End Set
        End Property

        Public Property sireBreed() As String
            Get
                Return Me.sireBreedField
            End Get
            Set(value As String)
                Me.sireBreedField = value
            End Set
        End Property

        Public Property movementAnimalId() As String
            Get
                Return Me.movementAnimalIdField
            End Get
            Set(value As String)
                Me.movementAnimalIdField = value
            End Set
        End Property

        Public Property softwareAnimalId() As String
            Get
                Return Me.softwareAnimalIdField
            End Get
            Set(value As String)
                Me.softwareAnimalIdField = value
            End Set
        End Property

        Public Property animalStatus() As String
            Get
                Return Me.animalStatusField
            End Get
            Set(value As String)
                Me.animalStatusField = value
            End Set
        End Property

        Public Property exportEligible() As String
            Get
                Return Me.exportEligibleField
            End Get
            Set(value As String)
                Me.exportEligibleField = value
            End Set
        End Property

        Public Property exportRetestInd() As String
            Get
                Return Me.exportRetestIndField
            End Get
            Set(value As String)
                Me.exportRetestIndField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated amsError elements map straight into this list without a wrapper.
        ''' </summary>
        <XmlElement("amsError")>
        Public Property amsError() As List(Of String)
            Get
                Return Me.amsErrorField
            End Get
            Set(value As List(Of String))
                Me.amsErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' Irregularities use the same flat layout: one aimIrreg element per entry.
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
        ''' Test records likewise repeat as moveTagTestData elements directly under the tag.
        ''' </summary>
        <XmlElement("moveTagTestData")>
        Public Property moveTagTestData() As List(Of MovementTagTestDataResponse)
            Get
                Return Me.moveTagTestDataField
            End Get
            Set(value As List(Of MovementTagTestDataResponse))
                Me.moveTagTestDataField = value
            End Set
        End Property

        ''' <summary>
        ''' No XmlElement attribute, so the element name is movementHistoryResponse. When
        ''' serialized, the default history created in the constructor is written even if nothing
        ''' was set on it.
        ''' </summary>
        Public Property movementHistoryResponse() As MovementHistoryResponseTransType
            Get
                Return Me.movementHistoryResponseField
            End Get
            Set(value As MovementHistoryResponseTransType)
                Me.movementHistoryResponseField = value
            End Set
        End Property

    End Class

End Namespace
