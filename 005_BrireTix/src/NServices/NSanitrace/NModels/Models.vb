Imports System.ServiceModel
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NSanitrace.NEnums


Namespace NServices.NSanitrace.NModels


#Region "SERVICE#2.5: GetAnimalDetailsRequest"

    ''' <summary>
    ''' Full registration record of one animal, returned as a service response. Every value is a
    ''' plain stored field with no validation or cross-checks. pFacilityCode is kept apart from
    ''' pSanitaryUnitCode, so setting one does not update the other.
    ''' </summary>
    <Serializable()>
    Public Class AnimalDetails
        Inherits Response

#Region "Fields"

        ''' <summary>
        ''' With Serializable, the private field names are what binary serialization records.
        ''' Renaming a field stops older serialized instances from restoring that value.
        ''' </summary>
        Private _processingResult As ProcessingResult
        ''' <summary>
        ''' Stored as given, including Nothing or an empty string. Nothing here trims it or checks
        ''' its format, so "BE1 " and "BE1" stay distinct values.
        ''' </summary>
        Private _animalTagNumber As String
        ''' <summary>
        ''' Codelist values are object references and stay Nothing when nothing was assigned.
        ''' Readers must check for Nothing before using a code.
        ''' </summary>
        Private _animalGroup As Codelist(Of EAnimalGroup)
        ''' <summary>
        ''' The marking is held as three separate strings, and no property combines them. A caller
        ''' that needs the full mark must join the country code, check digit and number itself, in
        ''' the order it expects.
        ''' </summary>
        Private _markingCountryCode As String
        ''' <summary>
        ''' Held as text rather than a number, so leading zeros are kept. Nothing here recomputes it
        ''' from the marking number or rejects a mismatch.
        ''' </summary>
        Private _markingCheckDigit As String
        Private _markingNumber As String
        ''' <summary>
        ''' Backs pFacilityCode only, and no member of this class reads _sanitaryUnitCode. The two
        ''' can therefore disagree, for example "BE1" here and "BE2-5" as the sanitary unit.
        ''' </summary>
        Private _facilityCode As String
        Private _sanitaryUnitCode As String
        ''' <summary>
        ''' Refers to the mother by tag text only. There is no reference to another AnimalDetails,
        ''' so following the link needs a separate lookup by this value.
        ''' </summary>
        Private _animalMotherTagNumber As String
        Private _animalMotherGenetic As String
        ''' <summary>
        ''' This field and the codelist fields down to _animalHaircolor each hold a code of a
        ''' distinct enum type. The compiler therefore rejects assigning, say, a Codelist(Of
        ''' EAnimalRace) to pAnimalRaceType.
        ''' </summary>
        Private _trackingUnitStatus As Codelist(Of ETrackingUnitStatus)
        ''' <summary>
        ''' The current blocking state and _blockingReason are set independently. A state with no
        ''' reason, or a reason with no state, is accepted as is, and _BlockStatusComment is a third
        ''' separate value.
        ''' </summary>
        Private _blockingState As Codelist(Of EBlockingStatus)
        Private _blockingReason As Codelist(Of EBlockingReason)
        ''' <summary>
        ''' Nothing ties the subgroup to _animalGroup, so any subgroup code can sit beside any group
        ''' code.
        ''' </summary>
        Private _animalSubGroup As Codelist(Of EAnimalSubGroup)
        Private _animalRace As Codelist(Of EAnimalRace)
        Private _animalRaceType As Codelist(Of EAnimalRaceType)
        Private _animalSurvival As Codelist(Of EAnimalSurvival)
        Private _animalGender As Codelist(Of EGender)
        Private _animalHaircolor As Codelist(Of EHairColor)
        ''' <summary>
        ''' Nullable dates, flags and the birth weight use Nothing for "not supplied". That is
        ''' distinct from False, zero or a default Date.
        ''' </summary>
        Private _animalBirthDate As Date?
        ''' <summary>
        ''' No ordering is enforced against _animalBirthDate. In VB, comparing the two gives Nothing
        ''' when either one is unset, and an If on that result takes the false branch.
        ''' </summary>
        Private _deathDate As Date?
        Private _productionUnitReferenceNumber As String
        ''' <summary>
        ''' Both "Extention" numbers are free text kept apart from the _animalGroup and
        ''' _animalSubGroup codes. Updating one pair leaves the other unchanged.
        ''' </summary>
        Private _extentionGroupNumber As String
        Private _extentionSubGroupNumber As String
        ''' <summary>
        ''' The birth and end facilities are plain strings, like _facilityCode, and are not derived
        ''' from any sanitary unit.
        ''' </summary>
        Private _facilityBirth As String
        Private _facilityEnd As String
        ''' <summary>
        ''' Import and export country share the ECountryIso enum, so one Codelist instance can be
        ''' assigned to both. Each pairs by name with _importDate or _exportDate, but either can be
        ''' set without the other.
        ''' </summary>
        Private _importCountry As Codelist(Of ECountryIso)
        Private _exportCountry As Codelist(Of ECountryIso)
        ''' <summary>
        ''' These nullable flags have three states. In VB, both If flag and If Not flag skip their
        ''' branch when the value is Nothing, because Not Nothing is still Nothing.
        ''' </summary>
        Private _dnaAnalystFlag As Boolean?
        Private _vignetFlag As Boolean?
        ''' <summary>
        ''' This is the animal-level passport version. Each AnimalHistory entry carries its own
        ''' _passportVersion, and nothing copies one into the other.
        ''' </summary>
        Private _passportVersion As String
        Private _passportPrintReason As Codelist(Of EPassportPrintReason)
        Private _vrvFlag As Boolean?
        Private _beefinessCode As Codelist(Of EBeefiness)
        ''' <summary>
        ''' Kept as one unparsed string. Nothing in this class splits it into parts, and the same
        ''' holds for _animalPremiumCodesCodeBag.
        ''' </summary>
        Private _animalBirthSpecificBag As String
        Private _animalDeliverySpecifics As Codelist(Of EAnimalDeliverySpecifics)
        Private _animalConception As Codelist(Of EAnimalConception)
        Private _nourishMother As Boolean?
        Private _animalPremiumCodesCodeBag As String
        Private _animalMeatQualityLabelCode As Codelist(Of EAnimalMeatQualityLabel)
        ''' <summary>
        ''' A separate nullable flag from _vrvFlag, so one can be True while the other is False or
        ''' Nothing.
        ''' </summary>
        Private _vrvIdentificationCard As Boolean?
        Private _vrvSpecification As Codelist(Of EAnimalVrvSpecification)
        Private _vrvNameType As Codelist(Of EAnimalVrvName)
        ''' <summary>
        ''' The name text is stored apart from _vrvNameType, and either one may be set alone.
        ''' </summary>
        Private _vrvName As String
        ''' <summary>
        ''' No unit, range or sign is enforced, so a zero or negative weight is kept. Arithmetic on
        ''' the nullable value carries Nothing through: pBirthWeight * 2 is Nothing while the weight
        ''' is unset.
        ''' </summary>
        Private _birthWeight As Decimal?
        ''' <summary>
        ''' Holds whatever date the producer supplies. Reading or setting other properties does not
        ''' update it.
        ''' </summary>
        Private _lastUpdateDate As Date?
        ''' <summary>
        ''' The capitalisation differs from the other fields. Because this exact name is the
        ''' serialized member name, it has to stay for older data to restore.
        ''' </summary>
        Private _BlockStatusComment As String
        Private _importDate As Date?
        Private _exportDate As Date?
        ''' <summary>
        ''' As with the other Date? fields, reading .Value throws InvalidOperationException while
        ''' the value is unset. HasValue or GetValueOrDefault avoids the exception.
        ''' </summary>
        Private _purchaseDate As Date?
        Private _originatorNumber As String
        Private _certificateNumber As String
        Private _dnaAnalystReference As String
        ''' <summary>
        ''' The sample flag, the analyst flag and _dnaQuality are independent, so a quality code can
        ''' exist while the sample flag is False or Nothing.
        ''' </summary>
        Private _dnaSampleFlag As Boolean?
        Private _dnaQuality As Codelist(Of EDnaQuality)
        Private _passportPrintDate As Date?
        ''' <summary>
        ''' The first and last delivery dates are not checked against each other. A last date
        ''' earlier than the first is stored unchanged.
        ''' </summary>
        Private _firstDeliveryDate As Date?
        Private _lastDeliveryDate As Date?
        Private _firstMilkDate As Date?
        Private _firstNursingDate As Date?
        ''' <summary>
        ''' Both lists start as Nothing, not empty. Code reading pAnimalHistory or pAnimalRisk must
        ''' handle Nothing before iterating.
        ''' </summary>
        Private _animalHistory As IList(Of AnimalHistory)
        ''' <summary>
        ''' Binary serialization of this object succeeds only if each assigned list's runtime type,
        ''' and every element in it, is serializable too. AnimalHistory carries the attribute in
        ''' this file.
        ''' </summary>
        Private _animalRisk As IList(Of AnimalRisk)

#End Region

#Region "Properties"

        ''' <summary>
        ''' A plain pass-through to the field. No other member of this class reads it, so the
        ''' processing result does not gate any other property.
        ''' </summary>
        Public Property pProcessingResult As ProcessingResult
            Get
                Return _processingResult
            End Get
            Set(value As ProcessingResult)
                _processingResult = value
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

        Public Property pAnimalGroup As Codelist(Of EAnimalGroup)
            Get
                Return _animalGroup
            End Get
            Set(value As Codelist(Of EAnimalGroup))
                _animalGroup = value
            End Set
        End Property

        Public Property pMarkingCountryCode As String
            Get
                Return _markingCountryCode
            End Get
            Set(value As String)
                _markingCountryCode = value
            End Set
        End Property

        Public Property pMarkingCheckDigit As String
            Get
                Return _markingCheckDigit
            End Get
            Set(value As String)
                _markingCheckDigit = value
            End Set
        End Property

        Public Property pMarkingNumber As String
            Get
                Return _markingNumber
            End Get
            Set(value As String)
                _markingNumber = value
            End Set
        End Property

        ''' <summary>
        ''' Stored independently; nothing here derives it from pSanitaryUnitCode the way
        ''' AnimalHistory.pFacilityCode does.
        ''' </summary>
        Public Property pFacilityCode As String
            Get
                Return _facilityCode
            End Get
            Set(value As String)
                _facilityCode = value
            End Set
        End Property

        Public Property pSanitaryUnitCode As String
            Get
                Return _sanitaryUnitCode
            End Get
            Set(value As String)
                _sanitaryUnitCode = value
            End Set
        End Property

        Public Property pAnimalMotherTagNumber As String
            Get
                Return _animalMotherTagNumber
            End Get
            Set(value As String)
                _animalMotherTagNumber = value
            End Set
        End Property

        Public Property pAnimalMotherGenetic As String
            Get
                Return _animalMotherGenetic
            End Get
            Set(value As String)
                _animalMotherGenetic = value
            End Set
        End Property

        ''' <summary>
        ''' AnimalHistory entries carry their own pTrackingUnitStatus. The current value here is not
        ''' taken from the latest history entry, and the two are set separately.
        ''' </summary>
        Public Property pTrackingUnitStatus As Codelist(Of ETrackingUnitStatus)
            Get
                Return _trackingUnitStatus
            End Get
            Set(value As Codelist(Of ETrackingUnitStatus))
                _trackingUnitStatus = value
            End Set
        End Property

        Public Property pBlockingState As Codelist(Of EBlockingStatus)
            Get
                Return _blockingState
            End Get
            Set(value As Codelist(Of EBlockingStatus))
                _blockingState = value
            End Set
        End Property

        Public Property pBlockingReason As Codelist(Of EBlockingReason)
            Get
                Return _blockingReason
            End Get
            Set(value As Codelist(Of EBlockingReason))
                _blockingReason = value
            End Set
        End Property

        Public Property pAnimalSubGroup As Codelist(Of EAnimalSubGroup)
            Get
                Return _animalSubGroup
            End Get
            Set(value As Codelist(Of EAnimalSubGroup))
                _animalSubGroup = value
            End Set
        End Property

        Public Property pAnimalRace As Codelist(Of EAnimalRace)
            Get
                Return _animalRace
            End Get
            Set(value As Codelist(Of EAnimalRace))
                _animalRace = value
            End Set
        End Property

        Public Property pAnimalRaceType As Codelist(Of EAnimalRaceType)
            Get
                Return _animalRaceType
            End Get
            Set(value As Codelist(Of EAnimalRaceType))
                _animalRaceType = value
            End Set
        End Property

        Public Property pAnimalSurvival As Codelist(Of EAnimalSurvival)
            Get
                Return _animalSurvival
            End Get
            Set(value As Codelist(Of EAnimalSurvival))
                _animalSurvival = value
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

        Public Property pAnimalHaircolor As Codelist(Of EHairColor)
            Get
                Return _animalHaircolor
            End Get
            Set(value As Codelist(Of EHairColor))
                _animalHaircolor = value
            End Set
        End Property

        ''' <summary>
        ''' GetValueOrDefault returns the default Date when the value is unset. That result cannot
        ''' be told apart from a real default date, so check HasValue when the difference matters.
        ''' </summary>
        Public Property pAnimalBirthDate As Date?
            Get
                Return _animalBirthDate
            End Get
            Set(value As Date?)
                _animalBirthDate = value
            End Set
        End Property

        Public Property pDeathDate As Date?
            Get
                Return _deathDate
            End Get
            Set(value As Date?)
                _deathDate = value
            End Set
        End Property

        ''' <summary>
        ''' Kept separate from the pProductionUnitReferenceNumber on each AnimalHistory entry.
        ''' Nothing copies one into the other.
        ''' </summary>
        Public Property pProductionUnitReferenceNumber As String
            Get
                Return _productionUnitReferenceNumber
            End Get
            Set(value As String)
                _productionUnitReferenceNumber = value
            End Set
        End Property

        Public Property pExtentionGroupNumber As String
            Get
                Return _extentionGroupNumber
            End Get
            Set(value As String)
                _extentionGroupNumber = value
            End Set
        End Property

        Public Property pExtentionSubGroupNumber As String
            Get
                Return _extentionSubGroupNumber
            End Get
            Set(value As String)
                _extentionSubGroupNumber = value
            End Set
        End Property

        Public Property pFacilityBirth As String
            Get
                Return _facilityBirth
            End Get
            Set(value As String)
                _facilityBirth = value
            End Set
        End Property

        Public Property pFacilityEnd As String
            Get
                Return _facilityEnd
            End Get
            Set(value As String)
                _facilityEnd = value
            End Set
        End Property

        Public Property pImportCountry As Codelist(Of ECountryIso)
            Get
                Return _importCountry
            End Get
            Set(value As Codelist(Of ECountryIso))
                _importCountry = value
            End Set
        End Property

        Public Property pExportCountry As Codelist(Of ECountryIso)
            Get
                Return _exportCountry
            End Get
            Set(value As Codelist(Of ECountryIso))
                _exportCountry = value
            End Set
        End Property

        ''' <summary>
        ''' A plain Boolean converts to Boolean? on assignment, so callers can set True or False
        ''' directly. Only an explicit Nothing puts back the "not supplied" state.
        ''' </summary>
        Public Property pDnaAnalystFlag As Boolean?
            Get
                Return _dnaAnalystFlag
            End Get
            Set(value As Boolean?)
                _dnaAnalystFlag = value
            End Set
        End Property

        Public Property pVignetFlag As Boolean?
            Get
                Return _vignetFlag
            End Get
            Set(value As Boolean?)
                _vignetFlag = value
            End Set
        End Property

        Public Property pPassportVersion As String
            Get
                Return _passportVersion
            End Get
            Set(value As String)
                _passportVersion = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of pPassportPrintDate and pPassportVersion. Setting a reason does not stamp
        ''' a date or change the version.
        ''' </summary>
        Public Property pPassportPrintReason As Codelist(Of EPassportPrintReason)
            Get
                Return _passportPrintReason
            End Get
            Set(value As Codelist(Of EPassportPrintReason))
                _passportPrintReason = value
            End Set
        End Property

        Public Property pVrvFlag As Boolean?
            Get
                Return _vrvFlag
            End Get
            Set(value As Boolean?)
                _vrvFlag = value
            End Set
        End Property

        Public Property pBeefinessCode As Codelist(Of EBeefiness)
            Get
                Return _beefinessCode
            End Get
            Set(value As Codelist(Of EBeefiness))
                _beefinessCode = value
            End Set
        End Property

        Public Property pAnimalBirthSpecificBag As String
            Get
                Return _animalBirthSpecificBag
            End Get
            Set(value As String)
                _animalBirthSpecificBag = value
            End Set
        End Property

        Public Property pAnimalDeliverySpecifics As Codelist(Of EAnimalDeliverySpecifics)
            Get
                Return _animalDeliverySpecifics
            End Get
            Set(value As Codelist(Of EAnimalDeliverySpecifics))
                _animalDeliverySpecifics = value
            End Set
        End Property

        Public Property pAnimalConception As Codelist(Of EAnimalConception)
            Get
                Return _animalConception
            End Get
            Set(value As Codelist(Of EAnimalConception))
                _animalConception = value
            End Set
        End Property

        Public Property pNourishMother As Boolean?
            Get
                Return _nourishMother
            End Get
            Set(value As Boolean?)
                _nourishMother = value
            End Set
        End Property

        Public Property pAnimalPremiumCodesCodeBag As String
            Get
                Return _animalPremiumCodesCodeBag
            End Get
            Set(value As String)
                _animalPremiumCodesCodeBag = value
            End Set
        End Property

        Public Property pAnimalMeatQualityLabelCode As Codelist(Of EAnimalMeatQualityLabel)
            Get
                Return _animalMeatQualityLabelCode
            End Get
            Set(value As Codelist(Of EAnimalMeatQualityLabel))
                _animalMeatQualityLabelCode = value
            End Set
        End Property

        Public Property pVrvIdentificationCard As Boolean?
            Get
                Return _vrvIdentificationCard
            End Get
            Set(value As Boolean?)
                _vrvIdentificationCard = value
            End Set
        End Property

        Public Property pVrvSpecification As Codelist(Of EAnimalVrvSpecification)
            Get
                Return _vrvSpecification
            End Get
            Set(value As Codelist(Of EAnimalVrvSpecification))
                _vrvSpecification = value
            End Set
        End Property

        Public Property pVrvNameType As Codelist(Of EAnimalVrvName)
            Get
                Return _vrvNameType
            End Get
            Set(value As Codelist(Of EAnimalVrvName))
                _vrvNameType = value
            End Set
        End Property

        Public Property pVrvName As String
            Get
                Return _vrvName
            End Get
            Set(value As String)
                _vrvName = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer such as 42 converts to 42D on assignment. The setter does no rounding or
        ''' scaling.
        ''' </summary>
        Public Property pBirthWeight As Decimal?
            Get
                Return _birthWeight
            End Get
            Set(value As Decimal?)
                _birthWeight = value
            End Set
        End Property

        Public Property pLastUpdateDate As Date?
            Get
                Return _lastUpdateDate
            End Get
            Set(value As Date?)
                _lastUpdateDate = value
            End Set
        End Property

        Public Property pBlockStatusComment As String
            Get
                Return _BlockStatusComment
            End Get
            Set(value As String)
                _BlockStatusComment = value
            End Set
        End Property

        Public Property pImportDate As Date?
            Get
                Return _importDate
            End Get
            Set(value As Date?)
                _importDate = value
            End Set
        End Property

        Public Property pExportDate As Date?
            Get
                Return _exportDate
            End Get
            Set(value As Date?)
                _exportDate = value
            End Set
        End Property

        Public Property pPurchaseDate As Date?
            Get
                Return _purchaseDate
            End Get
            Set(value As Date?)
                _purchaseDate = value
            End Set
        End Property

        Public Property pOriginatorNumber As String
            Get
                Return _originatorNumber
            End Get
            Set(value As String)
                _originatorNumber = value
            End Set
        End Property

        Public Property pCertificateNumber As String
            Get
                Return _certificateNumber
            End Get
            Set(value As String)
                _certificateNumber = value
            End Set
        End Property

        Public Property pDnaAnalystReference As String
            Get
                Return _dnaAnalystReference
            End Get
            Set(value As String)
                _dnaAnalystReference = value
            End Set
        End Property

        Public Property pDnaSampleFlag As Boolean?
            Get
                Return _dnaSampleFlag
            End Get
            Set(value As Boolean?)
                _dnaSampleFlag = value
            End Set
        End Property

        Public Property pDnaQuality As Codelist(Of EDnaQuality)
            Get
                Return _dnaQuality
            End Get
            Set(value As Codelist(Of EDnaQuality))
                _dnaQuality = value
            End Set
        End Property

        Public Property pPassportPrintDate As Date?
            Get
                Return _passportPrintDate
            End Get
            Set(value As Date?)
                _passportPrintDate = value
            End Set
        End Property

        Public Property pFirstDeliveryDate As Date?
            Get
                Return _firstDeliveryDate
            End Get
            Set(value As Date?)
                _firstDeliveryDate = value
            End Set
        End Property

        Public Property pLastDeliveryDate As Date?
            Get
                Return _lastDeliveryDate
            End Get
            Set(value As Date?)
                _lastDeliveryDate = value
            End Set
        End Property

        Public Property pFirstMilkDate As Date?
            Get
                Return _firstMilkDate
            End Get
            Set(value As Date?)
                _firstMilkDate = value
            End Set
        End Property

        Public Property pFirstNursingDate As Date?
            Get
                Return _firstNursingDate
            End Get
            Set(value As Date?)
                _firstNursingDate = value
            End Set
        End Property

        ''' <summary>
        ''' The setter keeps the caller's list reference rather than a copy. Later changes made
        ''' through that list show up here too.
        ''' </summary>
        Public Property pAnimalHistory As IList(Of AnimalHistory)
            Get
                ' Returns the stored reference itself, so a caller can add or remove entries
                ' directly and the change is seen by every holder of that list.
                Return _animalHistory
            End Get
            Set(value As IList(Of AnimalHistory))
                ' Assigning Nothing drops the history. Nothing and an empty list are different
                ' states that readers may need to treat apart.
                _animalHistory = value
            End Set
        End Property

        ''' <summary>
        ''' Same as pAnimalHistory: the list is stored by reference and is Nothing until assigned.
        ''' </summary>
        Public Property pAnimalRisk As IList(Of AnimalRisk)
            Get
                Return _animalRisk
            End Get
            Set(value As IList(Of AnimalRisk))
                _animalRisk = value
            End Set
        End Property

#End Region

    End Class

    ''' <summary>
    ''' One entry in an animal's holding history. Its facility code is derived from the sanitary
    ''' unit. In AnimalDetails, by contrast, pFacilityCode and pSanitaryUnitCode are stored
    ''' separately.
    ''' </summary>
    <Serializable()>
    Public Class AnimalHistory

        ''' <summary>
        ''' Only pIndex reads or writes it. Sorting a history list by this value is left to callers.
        ''' </summary>
        Private _index As Integer
        ''' <summary>
        ''' The single source for both pSanitaryUnit and the derived pFacilityCode, so changing it
        ''' changes both on their next read.
        ''' </summary>
        Private _sanitaryUnit As String
        ''' <summary>
        ''' Only the start of the period is stored; an entry holds no end date of its own.
        ''' </summary>
        Private _dateFrom As Date?
        Private _passportVersion As String
        ''' <summary>
        ''' The blocking state recorded on this history entry. It is a separate value from the
        ''' animal's current pBlockingState on AnimalDetails, and neither updates the other.
        ''' </summary>
        Private _blockingStatus As Codelist(Of EBlockingStatus)
        ''' <summary>
        ''' The comment text is not tied to _blockingStatus. Clearing the status leaves this text in
        ''' place.
        ''' </summary>
        Private _blockadeStatusComment As String
        Private _blockingReason As Codelist(Of EBlockingReason)
        ''' <summary>
        ''' The risk qualification and its comment are stored apart, and each can be set alone.
        ''' </summary>
        Private _riskQualification As Codelist(Of ERiskQualification)
        Private _riskQualificationComment As String
        Private _trackingUnitStatus As Codelist(Of ETrackingUnitStatus)
        Private _passportPrintReason As Codelist(Of EPassportPrintReason)
        Private _productionUnitReferenceNumber As String
        ''' <summary>
        ''' Passport blocking uses its own enum types, separate from the animal blocking status and
        ''' reason above. Values of one cannot be assigned to the other.
        ''' </summary>
        Private _passportBlockingStatus As Codelist(Of ESanitaryUnitPassportBlockingStatus)
        Private _passportBlockingStatusComment As String
        Private _passportBlockingReason As Codelist(Of ESanitaryUnitPassportBlockingReason)

        ''' <summary>
        ''' Defaults to 0 when never set. Nothing here checks that indexes are unique or ordered
        ''' within a history list.
        ''' </summary>
        Public Property pIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                _index = value
            End Set
        End Property

        ''' <summary>
        ''' For example, after setting "BE987-12" pFacilityCode returns "BE987". After setting
        ''' "NL987-12" it returns "NL987-12" unchanged, because the pattern needs the "BE" prefix.
        ''' </summary>
        Public Property pSanitaryUnit As String
            Get
                Return _sanitaryUnit
            End Get
            Set(value As String)
                _sanitaryUnit = value
            End Set
        End Property

        ''' <summary>
        ''' Stored exactly as given, including any time-of-day part. The value is not truncated to a
        ''' date.
        ''' </summary>
        Public Property pDateFrom As Date?
            Get
                Return _dateFrom
            End Get
            Set(value As Date?)
                _dateFrom = value
            End Set
        End Property

        Public Property pPassportVersion As String
            Get
                Return _passportVersion
            End Get
            Set(value As String)
                _passportVersion = value
            End Set
        End Property

        Public Property pBlockingStatus As Codelist(Of EBlockingStatus)
            Get
                Return _blockingStatus
            End Get
            Set(value As Codelist(Of EBlockingStatus))
                _blockingStatus = value
            End Set
        End Property

        Public Property pBlockadeStatusComment As String
            Get
                Return _blockadeStatusComment
            End Get
            Set(value As String)
                _blockadeStatusComment = value
            End Set
        End Property

        Public Property pBlockingReason As Codelist(Of EBlockingReason)
            Get
                Return _blockingReason
            End Get
            Set(value As Codelist(Of EBlockingReason))
                _blockingReason = value
            End Set
        End Property

        Public Property pRiskQualification As Codelist(Of ERiskQualification)
            Get
                Return _riskQualification
            End Get
            Set(value As Codelist(Of ERiskQualification))
                _riskQualification = value
            End Set
        End Property

        Public Property pRiskQualificationComment As String
            Get
                Return _riskQualificationComment
            End Get
            Set(value As String)
                _riskQualificationComment = value
            End Set
        End Property

        Public Property pPassportBlockingStatus As Codelist(Of ESanitaryUnitPassportBlockingStatus)
            Get
                Return _passportBlockingStatus
            End Get
            Set(value As Codelist(Of ESanitaryUnitPassportBlockingStatus))
                _passportBlockingStatus = value
            End Set
        End Property

        Public Property pPassportBlockingStatusComment As String
            Get
                Return _passportBlockingStatusComment
            End Get
            Set(value As String)
                _passportBlockingStatusComment = value
            End Set
        End Property

        Public Property pPassportBlockingReason As Codelist(Of ESanitaryUnitPassportBlockingReason)
            Get
                Return _passportBlockingReason
            End Get
            Set(value As Codelist(Of ESanitaryUnitPassportBlockingReason))
                _passportBlockingReason = value
            End Set
        End Property

        Public Property pTrackingUnitStatus As Codelist(Of ETrackingUnitStatus)
            Get
                Return _trackingUnitStatus
            End Get
            Set(value As Codelist(Of ETrackingUnitStatus))
                _trackingUnitStatus = value
            End Set
        End Property

        Public Property pPassportPrintReason As Codelist(Of EPassportPrintReason)
            Get
                Return _passportPrintReason
            End Get
            Set(value As Codelist(Of EPassportPrintReason))
                _passportPrintReason = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of AnimalDetails.pProductionUnitReferenceNumber. No history entry updates
        ''' the animal-level value.
        ''' </summary>
        Public Property pProductionUnitReferenceNumber As String
            Get
                Return _productionUnitReferenceNumber
            End Get
            Set(value As String)
                _productionUnitReferenceNumber = value
            End Set
        End Property

        ''' <summary>
        ''' Computed on every read from pSanitaryUnit, with no setter and no backing field. It
        ''' therefore always follows the current sanitary unit and cannot be set on its own.
        ''' Field-based serialization does not store it; it is rebuilt from _sanitaryUnit after
        ''' deserializing.
        ''' </summary>
        Public ReadOnly Property pFacilityCode As String
            Get
                ' The value is computed on each read, so any caller that keeps a copy must refresh
                ' it after pSanitaryUnit changes, or the copy goes stale.
                Return mGetFacilityCode(_sanitaryUnit)
            End Get
        End Property

        ''' <summary>
        ''' Turns a sanitary unit string into its facility code by keeping the part before the
        ''' hyphen. For "BE12345678-0101" the result is "BE12345678". Any input without the pattern
        ''' comes back unchanged, so a caller cannot tell a derived code from the raw value.
        ''' </summary>
        Private Function mGetFacilityCode(ByVal iSanitraceUnit As String) As String
            ' Starts as the input so that Nothing, an empty string and non-matching values all
            ' fall through as the return value.
            Dim _FacilityCode As String = iSanitraceUnit
            ' Skips the regex for Nothing, which Regex.Match rejects with an
            ' ArgumentNullException, and for an empty string, which cannot match anyway.
            If Not String.IsNullOrEmpty(iSanitraceUnit) Then
                ' The pattern is not anchored and is case sensitive. "xBE12-3y" yields "BE12",
                ' while "be12-3" and a bare "BE12" do not match. The digit run must be followed by
                ' a hyphen and at least one digit, so "BE123-45-6" yields "BE123". A new Regex is
                ' built on every read of pFacilityCode.
                Dim _Match = New Text.RegularExpressions.Regex("(BE[0-9]+)-([0-9]+)").Match(iSanitraceUnit)
                ' The pattern defines two groups, so a successful match always has three entries
                ' in Groups: the whole match plus both groups. Group 1 is therefore always present
                ' here.
                If _Match.Success AndAlso _Match.Groups.Count > 1 Then
                    ' Only the first match is used, and any later run of the same shape in the
                    ' string is ignored. Group 2, the digits after the hyphen, is discarded.
                    _FacilityCode = _Match.Groups(1).Value
                End If
            End If
            ' For " BE0042-7 " the result is "BE0042": the surrounding spaces drop out because
            ' only the group is returned, and leading zeros are kept. A bare " BE0042 " comes back
            ' unchanged, spaces included.
            Return _FacilityCode
        End Function
    End Class

    ''' <summary>
    ''' A facility that animals move between, holding plain stored values. Here pFacilityCode is
    ''' whatever was assigned, not parsed from a sanitary unit.
    ''' </summary>
    <Serializable()>
    Public Class AnimalMovementFacility

        ''' <summary>
        ''' The facility type is a code stored apart from the facility code, and nothing checks that
        ''' the two fit together.
        ''' </summary>
        Private _facilityType As Codelist(Of EFacilityType)
        Private _facilityCode As String
        Private _name As String
        ''' <summary>
        ''' The address is a single free-text string and is not split into street parts.
        ''' </summary>
        Private _address As String
        ''' <summary>
        ''' Kept as text, so leading zeros and letters in postal codes are kept.
        ''' </summary>
        Private _zipcode As String
        Private _city As String
        ''' <summary>
        ''' The country is a coded value while _city and _zipcode are free text, so none of them are
        ''' checked against each other.
        ''' </summary>
        Private _country As Codelist(Of ECountryIso)
        ''' <summary>
        ''' There is no format or length check, and any string, including Nothing, is accepted.
        ''' </summary>
        Private _phone As String

        Public Property pFacilityType As Codelist(Of EFacilityType)
            Get
                Return _facilityType
            End Get
            Set(value As Codelist(Of EFacilityType))
                _facilityType = value
            End Set
        End Property

        ''' <summary>
        ''' Also the only source for ToString, so changing it changes how this facility appears
        ''' wherever it is converted to text.
        ''' </summary>
        Public Property pFacilityCode As String
            Get
                Return _facilityCode
            End Get
            Set(value As String)
                _facilityCode = value
            End Set
        End Property

        Public Property pName As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property

        Public Property pAddress As String
            Get
                Return _address
            End Get
            Set(value As String)
                _address = value
            End Set
        End Property

        Public Property pZipcode As String
            Get
                Return _zipcode
            End Get
            Set(value As String)
                _zipcode = value
            End Set
        End Property

        Public Property pCity As String
            Get
                Return _city
            End Get
            Set(value As String)
                _city = value
            End Set
        End Property

        Public Property pCountry As Codelist(Of ECountryIso)
            Get
                Return _country
            End Get
            Set(value As Codelist(Of ECountryIso))
                _country = value
            End Set
        End Property

        Public Property pPhone As String
            Get
                Return _phone
            End Get
            Set(value As String)
                _phone = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the facility code alone, so two facilities with the same code look identical as
        ''' text. An unset code gives Nothing rather than the type name.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' String.Format and interpolated strings render a Nothing result as an empty string,
            ' so a facility with no code shows as blank there.
            Return pFacilityCode
        End Function

    End Class

#End Region

End Namespace
