' Holds the data of an animal-details response as a serializable object. It carries the values the
' response was selected on, yes/no and export-dignity indicators, the animal's own registration
' data, its mother's and other tags, and lists of whereabouts, flags, offspring and export-dignity
' remarks. Every member is a plain get/set pair over a private field with no validation, so
' callers fill and read it directly. Four read-only properties join a country code, tag number and
' work number into one display string through the private helper mGetTag. Nothing is initialised,
' so unset lists and codelists are Nothing and unset dates have no value.
Imports System.Collections.Generic
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
''' <summary>
''' Binary serialization under this attribute walks every field, including those inherited from
''' GeneralResponse. Each field type used here, such as the Codelist instances and the list element
''' classes, must itself be serializable, or serializing an instance will throw.
''' </summary>
<Serializable()>
Public Class AnimalDetails
    Inherits GeneralResponse


#Region "Members rsp_get_animal_details"
    'SEL DATA
    Private _selRelationNumberHolder As String
    ''' <summary>
    ''' The fields prefixed sel form their own group beside the animal data further down, even where
    ''' both describe the same kind of value such as group or tag, and nothing in this class copies
    ''' one set into the other.
    ''' </summary>
    Private _selReportingUnit As String
    Private _selAnimalCountryCode As Codelist(Of ECountry)
    Private _selAnimalTagNumber As String
    Private _selAnimalTagWorkNumber As String
    Private _selAnimalGroup As Codelist(Of EAnimalGroup)
    ''' <summary>
    ''' The ind fields are yes/no codelists, apart from export dignity, which uses its own enum.
    ''' Nothing here ties an indicator to the matching list further down, so a Yes indicator with a
    ''' Nothing list, or the reverse, is not prevented.
    ''' </summary>
    Private _indAnimalWhereAbouts As Codelist(Of EYesNo)
    Private _indFlags As Codelist(Of EYesNo)
    Private _indOffSpring As Codelist(Of EYesNo)
    Private _indExportDignity As Codelist(Of EExportDignity)


    'DAT DATA
    Private _animalGroup As Codelist(Of EAnimalGroup)
    ''' <summary>
    ''' Codelist fields hold a reference that stays Nothing until set. mGetTag checks the country
    ''' one for Nothing, and every other reader must do the same.
    ''' </summary>
    Private _animalCategory As Codelist(Of EAnimalCategory)
    Private _animalTagCountry As Codelist(Of ECountry)
    Private _animalTagNumber As String
    Private _animalTagWorkNumber As String
    ''' <summary>
    ''' Dates are nullable, so an absent date stays without a value instead of defaulting to
    ''' Date.MinValue; test HasValue before reading Value.
    ''' </summary>
    Private _animalBirthDate As Date?
    Private _animalImportDate As Date?
    Private _animalHairColor As Codelist(Of EHairColor)
    Private _animalGender As Codelist(Of EGender)
    Private _animalOriginalIdentification As String
    ''' <summary>
    ''' The origin country and the country of origin are two independent fields with their own
    ''' properties, and setting one leaves the other unchanged.
    ''' </summary>
    Private _animalOriginCountry As Codelist(Of ECountry)
    Private _animalCountryOfOrigin As Codelist(Of ECountry)
    Private _animalPremiumStatus As Codelist(Of EPremiumApp)
    Private _animalEndDate As Date?
    Private _animalEndReason As Codelist(Of EDeadReason)
    ''' <summary>
    ''' The mother, temporary, replacement and alias tags each repeat the country, number and
    ''' work-number triple used for the animal's own tag, which is the shape mGetTag takes.
    ''' </summary>
    Private _motherTagCountry As Codelist(Of ECountry)
    Private _motherTagNumber As String
    Private _motherTagWorkNumber As String
    Private _motherBirthDate As Date?
    Private _motherGender As Codelist(Of EGender)
    Private _motherHairColor As Codelist(Of EHairColor)
    Private _temporaryTagCountry As Codelist(Of ECountry)
    Private _temporaryTagNumber As String
    Private _temporaryTagWorkNumber As String
    Private _replacementTagCountry As Codelist(Of ECountry)
    Private _replacementTagNumber As String
    Private _replacementTagWorkNumber As String
    Private _aliasTagCountry As Codelist(Of ECountry)
    Private _aliasTagNumber As String
    Private _aliasTagWorkNumber As String
    ''' <summary>
    ''' The four collections are declared as IList while their properties expose List, and none is
    ''' created here, so each is Nothing until a caller assigns one.
    ''' </summary>
    Private _animalWhereAbouts As IList(Of AnimalWhereAbout)
    Private _animalFlags As IList(Of AnimalFlag)
    Private _offsprings As IList(Of Offspring)
    Private _remarksExportDignity As IList(Of RemarkExportDignity)
    Private _lastAnimalBirthMutationDate As Date?
    Private _lastAnimalImportMutationDate As Date?

#End Region

#Region "Functions"
    ''' <summary>
    ''' Builds a display string from up to three parts, each added only when present: the country
    ''' code followed by a space, the tag number, then the work number in parentheses. For country
    ''' code XX, tag 123456 and work number 7890 the result is "XX 123456 (7890)". With only a
    ''' country it is "XX " with a trailing space, with only a work number it is " (7890)", and with
    ''' nothing it is an empty string, not Nothing.
    ''' </summary>
    Private Function mGetTag(ByVal iCountry As Codelist(Of ECountry), ByVal iTagNumber As String, Optional ByVal iTagWorkNumber As String = Nothing) As String

        ' Starting from an empty string rather than Nothing is what makes the all-absent case
        ' return an empty string.
        Dim v_rVal As String = ""

        If Not iCountry Is Nothing Then
            ' Concatenation with & treats a Nothing pCode as empty, so a codelist without a code
            ' still contributes the trailing space.
            v_rVal = v_rVal & iCountry.pCode & " "
        End If

        ' IsNullOrEmpty makes Nothing and an empty tag number behave the same, while a
        ' whitespace-only value is still appended.
        If Not String.IsNullOrEmpty(iTagNumber) Then
            v_rVal = v_rVal & iTagNumber
        End If

        ' The work number defaults to Nothing, so a two-argument call leaves out the parenthesised
        ' part.
        If Not String.IsNullOrEmpty(iTagWorkNumber) Then
            v_rVal = v_rVal & " (" & iTagWorkNumber & ")"
        End If

        Return v_rVal

    End Function
#End Region

#Region "Properties"

    Public Property pSelRelationNumberHolder As String
        Get
            Return _selRelationNumberHolder
        End Get
        Set(value As String)
            _selRelationNumberHolder = value
        End Set
    End Property

    Public Property pSelReportingUnit As String
        Get
            Return _selReportingUnit
        End Get
        Set(value As String)
            _selReportingUnit = value
        End Set
    End Property

    Public Property pSelAnimalGroup As Codelist(Of EAnimalGroup)
        Get
            Return _selAnimalGroup
        End Get
        Set(value As Codelist(Of EAnimalGroup))
            _selAnimalGroup = value
        End Set
    End Property

    Public Property pSelAnimalCountryCode As Codelist(Of ECountry)
        Get
            Return _selAnimalCountryCode
        End Get
        Set(value As Codelist(Of ECountry))
            _selAnimalCountryCode = value
        End Set
    End Property

    Public Property pSelAnimalTagNumber As String
        Get
            Return _selAnimalTagNumber
        End Get
        Set(value As String)
            _selAnimalTagNumber = value
        End Set
    End Property

    Public Property pSelAnimalTagWorkNumber As String
        Get
            Return _selAnimalTagWorkNumber
        End Get
        Set(value As String)
            _selAnimalTagWorkNumber = value
        End Set
    End Property

    Public Property pIndAnimalWereAbouts As Codelist(Of EYesNo)
        Get
            Return _indAnimalWhereAbouts
        End Get
        Set(value As Codelist(Of EYesNo))
            _indAnimalWhereAbouts = value
        End Set
    End Property

    Public Property pIndFlags As Codelist(Of EYesNo)
        Get
            Return _indFlags
        End Get
        Set(value As Codelist(Of EYesNo))
            _indFlags = value
        End Set
    End Property
    Public Property pIndOffSpring As Codelist(Of EYesNo)
        Get
            Return _indOffSpring
        End Get
        Set(value As Codelist(Of EYesNo))
            _indOffSpring = value
        End Set
    End Property
    Public Property pIndExportDignity As Codelist(Of EExportDignity)
        Get
            Return _indExportDignity
        End Get
        Set(value As Codelist(Of EExportDignity))
            _indExportDignity = value
        End Set
    End Property

    Public Property pAnimalGroup As Codelist(Of EAnimalGroup)
        Get
            Return _animalGroup
        End Get
        Set(value As Codelist(Of EAnimalGroup))
            _animalGroup = value
        End Set
    End Property

    Public Property pAnimalCategory As Codelist(Of EAnimalCategory)
        Get
            Return _animalCategory
        End Get
        Set(value As Codelist(Of EAnimalCategory))
            _animalCategory = value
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

    Public Property pAnimalImportDate As Date?
        Get
            Return _animalImportDate
        End Get
        Set(value As Date?)
            _animalImportDate = value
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

    Public Property pAnimalOriginalIdentification As String
        Get
            Return _animalOriginalIdentification
        End Get
        Set(value As String)
            _animalOriginalIdentification = value
        End Set
    End Property

    Public Property pAnimalOriginCountry As Codelist(Of ECountry)
        Get
            Return _animalOriginCountry
        End Get
        Set(value As Codelist(Of ECountry))
            _animalOriginCountry = value
        End Set
    End Property

    Public Property pAnimalCountryOfOrigin As Codelist(Of ECountry)
        Get
            Return _animalCountryOfOrigin
        End Get
        Set(value As Codelist(Of ECountry))
            _animalCountryOfOrigin = value
        End Set
    End Property

    Public Property pAnimalPremiumStatus As Codelist(Of EPremiumApp)
        Get
            Return _animalPremiumStatus
        End Get
        Set(value As Codelist(Of EPremiumApp))
            _animalPremiumStatus = value
        End Set
    End Property

    Public Property pAnimalEndDate As Date?
        Get
            Return _animalEndDate
        End Get
        Set(value As Date?)
            _animalEndDate = value
        End Set
    End Property

    Public Property pAnimalEndReason As Codelist(Of EDeadReason)
        Get
            Return _animalEndReason
        End Get
        Set(value As Codelist(Of EDeadReason))
            _animalEndReason = value
        End Set
    End Property

    Public Property pMotherTagCountry As Codelist(Of ECountry)
        Get
            Return _motherTagCountry
        End Get
        Set(value As Codelist(Of ECountry))
            _motherTagCountry = value
        End Set
    End Property

    Public Property pMotherTagNumber As String
        Get
            Return _motherTagNumber
        End Get
        Set(value As String)
            _motherTagNumber = value
        End Set
    End Property

    Public Property pMotherTagWorkNumber As String
        Get
            Return _motherTagWorkNumber
        End Get
        Set(value As String)
            _motherTagWorkNumber = value
        End Set
    End Property

    Public Property pMotherBirthDate As Date?
        Get
            Return _motherBirthDate
        End Get
        Set(value As Date?)
            _motherBirthDate = value
        End Set
    End Property

    Public Property pMotherGender As Codelist(Of EGender)
        Get
            Return _motherGender
        End Get
        Set(value As Codelist(Of EGender))
            _motherGender = value
        End Set
    End Property

    Public Property pMotherHairColor As Codelist(Of EHairColor)
        Get
            Return _motherHairColor
        End Get
        Set(value As Codelist(Of EHairColor))
            _motherHairColor = value
        End Set
    End Property

    Public Property pTemporaryTagCountry As Codelist(Of ECountry)
        Get
            Return _temporaryTagCountry
        End Get
        Set(value As Codelist(Of ECountry))
            _temporaryTagCountry = value
        End Set
    End Property

    Public Property pTemporaryTagNumber As String
        Get
            Return _temporaryTagNumber
        End Get
        Set(value As String)
            _temporaryTagNumber = value
        End Set
    End Property

    Public Property pTemporaryTagWorkNumber As String
        Get
            Return _temporaryTagWorkNumber
        End Get
        Set(value As String)
            _temporaryTagWorkNumber = value
        End Set
    End Property

    Public Property pReplacementTagCountry As Codelist(Of ECountry)
        Get
            Return _replacementTagCountry
        End Get
        Set(value As Codelist(Of ECountry))
            _replacementTagCountry = value
        End Set
    End Property

    Public Property pReplacementTagNumber As String
        Get
            Return _replacementTagNumber
        End Get
        Set(value As String)
            _replacementTagNumber = value
        End Set
    End Property

    Public Property pReplacementTagWorkNumber As String
        Get
            Return _replacementTagWorkNumber
        End Get
        Set(value As String)
            _replacementTagWorkNumber = value
        End Set
    End Property

    Public Property pAliasTagCountry As Codelist(Of ECountry)
        Get
            Return _aliasTagCountry
        End Get
        Set(value As Codelist(Of ECountry))
            _aliasTagCountry = value
        End Set
    End Property

    Public Property pAliasTagNumber As String
        Get
            Return _aliasTagNumber
        End Get
        Set(value As String)
            _aliasTagNumber = value
        End Set
    End Property

    Public Property pAliasTagWorkNumber As String
        Get
            Return _aliasTagWorkNumber
        End Get
        Set(value As String)
            _aliasTagWorkNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The getter converts the IList field back to List, which works because this setter only ever
    ''' stores a List. Assigning the field any other IList implementation would make the getter fail
    ''' at run time. The getter hands out the stored list itself, so changes made through it alter
    ''' this object.
    ''' </summary>
    Public Property pAnimalWhereAbouts As List(Of AnimalWhereAbout)
        Get
            Return _animalWhereAbouts
        End Get
        Set(value As List(Of AnimalWhereAbout))
            _animalWhereAbouts = value
        End Set
    End Property

    ''' <summary>
    ''' Same IList-to-List conversion as the whereabouts list. The list is Nothing until assigned,
    ''' so check it before iterating.
    ''' </summary>
    Public Property pAnimalFlags As List(Of AnimalFlag)
        Get
            Return _animalFlags
        End Get
        Set(value As List(Of AnimalFlag))
            _animalFlags = value
        End Set
    End Property

    Public Property pOffsprings As List(Of Offspring)
        Get
            Return _offsprings
        End Get
        Set(value As List(Of Offspring))
            _offsprings = value
        End Set
    End Property

    Public Property pRemarksExportDignity As List(Of RemarkExportDignity)
        Get
            Return _remarksExportDignity
        End Get
        Set(value As List(Of RemarkExportDignity))
            _remarksExportDignity = value
        End Set
    End Property

    Public Property pLastAnimalBirthMutationDate As Date?
        Get
            Return _lastAnimalBirthMutationDate
        End Get
        Set(value As Date?)
            _lastAnimalBirthMutationDate = value
        End Set
    End Property

    Public Property pLastAnimalImportMutationDate As Date?
        Get
            Return _lastAnimalImportMutationDate
        End Get
        Set(value As Date?)
            _lastAnimalImportMutationDate = value
        End Set
    End Property

    ''' <summary>
    ''' Has no backing field, so it is rebuilt from the three animal tag properties on every read
    ''' and always reflects their current values.
    ''' </summary>
    Public ReadOnly Property pTagInclWorknumber As String
        Get

            ' Reads through the public properties rather than the fields. Those properties return
            ' the fields unchanged, so the result is the same either way.
            Return mGetTag(pAnimalTagCountry, pAnimalTagNumber, pAnimalTagWorkNumber)

        End Get
    End Property

    Public ReadOnly Property pReplacementTagInclWorkNumber As String
        Get

            ' Uses the same rules, so with no replacement data set this returns an empty string
            ' rather than Nothing.
            Return mGetTag(pReplacementTagCountry, pReplacementTagNumber, pReplacementTagWorkNumber)

        End Get
    End Property

    Public ReadOnly Property pTemporaryTagInclWorkNumber As String
        Get

            ' Uses the same rules, so a temporary country without a number yields the code and a
            ' trailing space.
            Return mGetTag(pTemporaryTagCountry, pTemporaryTagNumber, pTemporaryTagWorkNumber)

        End Get
    End Property

    Public ReadOnly Property pMotherTagInclWorkNumber As String
        Get

            ' Only the mother's tag triple is used; her birth date, gender and hair colour stay
            ' out of this string.
            Return mGetTag(pMotherTagCountry, pMotherTagNumber, pMotherTagWorkNumber)

        End Get
    End Property

#End Region

End Class
End Namespace
