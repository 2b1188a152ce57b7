' Serializable holder for one offspring, used as the element type of the offsprings list in
' AnimalDetails. It stores the offspring's tag country, tag number and work number, group, hair
' colour, gender and birth date, each as a plain get/set over a private field with no validation.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
<Serializable()>
Public Class Offspring

    ''' <summary>
    ''' The tag is kept as separate country, number and work-number parts. This class has no
    ''' combined tag property, and the formatting helper in AnimalDetails is private, so callers
    ''' that want the joined form must build it themselves.
    ''' </summary>
    Private _animalTagNumber As String
    Private _animalTagWorkNumber As String
    Private _animalGroup As Codelist(Of EAnimalGroup)
    Private _animalHairColor As Codelist(Of EHairColor)
    Private _animalGender As Codelist(Of EGender)
    Private _animalTagCountry As Codelist(Of ECountry)
    ''' <summary>
    ''' Nullable, so an unknown birth date stays without a value instead of becoming Date.MinValue.
    ''' </summary>
    Private _animalBirthDate As Date?

    Public Property pAnimalGroup As Codelist(Of EAnimalGroup)
        Get
            Return _animalGroup
        End Get
        Set(value As Codelist(Of EAnimalGroup))
            _animalGroup = value
        End Set
    End Property

    Public Property pAnimalHairColor As Codelist(Of EHairColor)
        Get
            Return _animalHairColor
        End Get
        Set(value As Codelist(Of EHairColor))
            _animalHairColor = value
        End Set
    End Property

    Public Property pAnimalGender As Codelist(Of EGender)
        Get
            Return _animalGender
        End Get
        Set(value As Codelist(Of EGender))
            _animalGender = value
        End Set
    End Property

    Public Property pAnimalTagCountry As Codelist(Of ECountry)
        Get
            Return _animalTagCountry
        End Get
        Set(value As Codelist(Of ECountry))
            _animalTagCountry = value
        End Set
    End Property


    Public Property pAnimalTagNumber As String
        Get
            Return _animalTagNumber
        End Get
        Set(value As String)
            _animalTagNumber = value
        End Set
    End Property
    Public Property pAnimalTagWorkNumber As String
        Get
            Return _animalTagWorkNumber
        End Get
        Set(value As String)
            _animalTagWorkNumber = value
        End Set
    End Property
    Public Property pAnimalBirthDate As Date?
        Get
            Return _animalBirthDate
        End Get
        Set(value As Date?)
            _animalBirthDate = value
        End Set
    End Property

End Class
End Namespace
