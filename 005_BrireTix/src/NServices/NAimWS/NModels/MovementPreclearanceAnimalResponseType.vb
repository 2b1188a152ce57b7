' Carries the per-animal part of a movement preclearance reply: the animal's status, tag number,
' birth date, breed, sex, export flags and error text, plus any irregularities and test records
' raised for that animal. It holds only data; each property reads and writes its private field
' unchanged. The two lists are the only members created up front.
Namespace NServices.NAimWS.NModels
    Public Class MovementPreclearanceAnimalResponseType

        Private animalStatusField As String

        Private tagNumField As String

        ''' <summary>
        ''' Nullable, so a missing date of birth reads as Nothing instead of a default date.
        ''' </summary>
        Private dobField As Nullable(Of Date)

        Private breedField As String

        Private sexField As String

        ''' <summary>
        ''' Kept as text, as is exportRetestInd, so whatever value the service sends is passed on
        ''' without conversion to a Boolean.
        ''' </summary>
        Private exportEligibleField As String

        Private exportRetestIndField As String

        Private amsErrorField As String

        Private aimIrregField As List(Of Irregularity)

        Private moveTagTestDataField As List(Of MovementTagTestDataResponse)

        Public Sub New()
            MyBase.New()
            ' Both lists are created before deserialization runs, so an animal with no
            ' irregularities or test records ends with empty lists that callers can loop over
            ' without a null check.
            Me.moveTagTestDataField = New List(Of MovementTagTestDataResponse)()
            Me.aimIrregField = New List(Of Irregularity)()
        End Sub

        Public Property animalStatus() As String
            Get
                Return Me.animalStatusField
            End Get
            Set(value As String)
                Me.animalStatusField = value
            End Set
        End Property

        Public Property tagNum() As String
            Get
                Return Me.tagNumField
            End Get
            Set(value As String)
                Me.tagNumField = value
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

        Public Property amsError() As String
            Get
                Return Me.amsErrorField
            End Get
            Set(value As String)
                Me.amsErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' The fully qualified attribute is the same XmlElement attribute used elsewhere; each
        ''' irregularity is read from a repeated aimIrreg element directly under the animal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aimIrreg")>
        Public Property aimIrreg() As List(Of Irregularity)
            Get
                Return Me.aimIrregField
            End Get
            Set(value As List(Of Irregularity))
                Me.aimIrregField = value
            End Set
        End Property

        ''' <summary>
        ''' Likewise, each test record is a repeated moveTagTestData element with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("moveTagTestData")>
        Public Property moveTagTestData() As List(Of MovementTagTestDataResponse)
            Get
                Return Me.moveTagTestDataField
            End Get
            Set(value As List(Of MovementTagTestDataResponse))
                Me.moveTagTestDataField = value
            End Set
        End Property

    End Class
End Namespace
