' Collects one animal's export eligibility data: a header status and an animal status, error
' codes, identifying and descriptive animal values, and two yes/no flags. It also holds two child
' lists, one of AnimalIrregularity and one of AnimalDiseaseTest records. Every property passes its
' backing field through unchanged, with no validation or derived values. The constructor creates
' both lists empty, so code that fills the object can call Add at once. The setters still accept
' Nothing or a shared list, and whatever list is assigned is the one later readers see and change.
#Region "Imports"

Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels

#End Region 'Imports

Namespace NServices.NAimWS.NModels
    Public Class AnimalExportEligible

#Region "Attributes"

        ''' <summary>
        ''' Nullable, so an unset status can be told apart from any value of
        ''' EMovementPreclearanceStatus. Reading .Value while it is empty throws
        ''' InvalidOperationException.
        ''' </summary>
        Private _pHeaderStatus As Nullable(Of EMovementPreclearanceStatus)
        Private _pErrorCode As String
        ''' <summary>
        ''' A plain Integer, so an unset species reads as 0, while MovementRequest keeps its species
        ''' id nullable instead.
        ''' </summary>
        Private _pSpeciesId As Integer
        Private _pBusinessId As String
        Private _pAnimalStatus As Nullable(Of EMovementPreclearanceStatus)
        Private _pAnimalTagNumber As String
        Private _pExportCountryCode As String
        ''' <summary>
        ''' Declared as the ICodelist interface, while pAnimalGender below uses the concrete
        ''' Codelist class, so only Codelist instances can be stored for gender.
        ''' </summary>
        Private _pExportTypeInd As ICodelist(Of EExportType)
        ''' <summary>
        ''' Nullable, so a missing birth date is Nothing rather than the Date.MinValue that
        ''' AnimalDiseaseTest.pDate reports.
        ''' </summary>
        Private _pAnimalBirthDate As Nullable(Of Date)
        Private _pAnimalBreed As String
        Private _pAnimalGender As Codelist(Of EGender)
        ''' <summary>
        ''' Tri-state: True, False, or Nothing when no answer was set. A plain If on this property
        ''' takes the False branch for Nothing.
        ''' </summary>
        Private _pExportEligibleYN As Nullable(Of Boolean)
        Private _pExportRetestIndYN As Nullable(Of Boolean)
        ''' <summary>
        ''' Kept separately from pErrorCode, and both are free strings with no format check.
        ''' </summary>
        Private _pAmsErrorCode As String
        Private _pAnimalIrregularities As List(Of AnimalIrregularity)
        Private _pAnimalDiseaseTests As List(Of AnimalDiseaseTest)

#End Region 'Attributes

#Region "Constructors"

        ''' <summary>
        ''' Default constructor
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Both lists start empty rather than Nothing, so a caller can iterate or Add without a
            ' null check, and Count is 0 until items are added.
            pAnimalIrregularities = New List(Of AnimalIrregularity)
            pAnimalDiseaseTests = New List(Of AnimalDiseaseTest)
        End Sub

#End Region 'Constructors

#Region "Properties"

        Public Property pHeaderStatus() As Nullable(Of EMovementPreclearanceStatus)
            Get
                Return Me._pHeaderStatus
            End Get
            Set(ByVal value As Nullable(Of EMovementPreclearanceStatus))
                Me._pHeaderStatus = value
            End Set
        End Property

        Public Property pErrorCode() As String
            Get
                Return Me._pErrorCode
            End Get
            Set(ByVal value As String)
                Me._pErrorCode = value
            End Set
        End Property

        Public Property pSpeciesId() As Integer
            Get
                Return Me._pSpeciesId
            End Get
            Set(ByVal value As Integer)
                Me._pSpeciesId = value
            End Set
        End Property

        Public Property pBusinessId() As String
            Get
                Return Me._pBusinessId
            End Get
            Set(ByVal value As String)
                Me._pBusinessId = value
            End Set
        End Property

        Public Property pAnimalStatus() As Nullable(Of EMovementPreclearanceStatus)
            Get
                Return Me._pAnimalStatus
            End Get
            Set(ByVal value As Nullable(Of EMovementPreclearanceStatus))
                Me._pAnimalStatus = value
            End Set
        End Property

        Public Property pAnimalTagNumber() As String
            Get
                Return Me._pAnimalTagNumber
            End Get
            Set(ByVal value As String)
                Me._pAnimalTagNumber = value
            End Set
        End Property

        Public Property pExportCountryCode() As String
            Get
                Return Me._pExportCountryCode
            End Get
            Set(ByVal value As String)
                Me._pExportCountryCode = value
            End Set
        End Property

        Public Property pExportTypeInd() As ICodelist(Of EExportType)
            Get
                Return Me._pExportTypeInd
            End Get
            Set(ByVal value As ICodelist(Of EExportType))
                Me._pExportTypeInd = value
            End Set
        End Property

        Public Property pAnimalBirthDate() As Nullable(Of Date)
            Get
                Return Me._pAnimalBirthDate
            End Get
            Set(ByVal value As Nullable(Of Date))
                Me._pAnimalBirthDate = value
            End Set
        End Property

        Public Property pAnimalBreed() As String
            Get
                Return Me._pAnimalBreed
            End Get
            Set(ByVal value As String)
                Me._pAnimalBreed = value
            End Set
        End Property

        Public Property pAnimalGender() As Codelist(Of EGender)
            Get
                Return Me._pAnimalGender
            End Get
            Set(ByVal value As Codelist(Of EGender))
                Me._pAnimalGender = value
            End Set
        End Property

        Public Property pExportEligibleYN() As Nullable(Of Boolean)
            Get
                Return Me._pExportEligibleYN
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                Me._pExportEligibleYN = value
            End Set
        End Property

        Public Property pExportRetestIndYN() As Nullable(Of Boolean)
            Get
                Return Me._pExportRetestIndYN
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                Me._pExportRetestIndYN = value
            End Set
        End Property

        Public Property pAmsErrorCode() As String
            Get
                Return Me._pAmsErrorCode
            End Get
            Set(ByVal value As String)
                Me._pAmsErrorCode = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the live list, not a copy, so changes made by one caller are seen by every other
        ''' holder of this object.
        ''' </summary>
        Public Property pAnimalIrregularities() As List(Of AnimalIrregularity)
            Get
                Return Me._pAnimalIrregularities
            End Get
            Set(ByVal value As List(Of AnimalIrregularity))
                Me._pAnimalIrregularities = value
            End Set
        End Property

        ''' <summary>
        ''' Behaves like pAnimalIrregularities: the list is live, and once Nothing is assigned, a
        ''' For Each over it throws NullReferenceException.
        ''' </summary>
        Public Property pAnimalDiseaseTests() As List(Of AnimalDiseaseTest)
            Get
                Return Me._pAnimalDiseaseTests
            End Get
            Set(ByVal value As List(Of AnimalDiseaseTest))
                Me._pAnimalDiseaseTests = value
            End Set
        End Property

#End Region 'Properties

    End Class
End Namespace
