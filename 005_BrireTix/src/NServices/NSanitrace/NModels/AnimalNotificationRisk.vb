' Models a Response that carries a list of risk records for an animal, together with a processing
' result that holds an error code and message. AnimalRisks derives from Response and owns the list
' and the result. Each AnimalRisk is a plain record whose coded fields wrap the risk condition,
' status and origin enums in Codelist. Neither class has a constructor, so the list, the result
' and every record field start as Nothing until a caller assigns them.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NSanitrace.NEnums

Namespace NServices.NSanitrace.NModels
    ''' <summary>
    ''' Marked Serializable, so runtime serialization works on the private fields below; renaming or
    ''' retyping them changes the serialized shape.
    ''' </summary>
    <Serializable>
    Public Class AnimalRisks
        Inherits Response
#Region "Fields"
        ''' <summary>
        ''' Nothing on a new instance, because no constructor creates an empty list; readers must
        ''' check for Nothing before enumerating.
        ''' </summary>
        Private _animalRisk As IList(Of AnimalRisk)
        ''' <summary>
        ''' Holds a ProcessingResult with its error code and message; it stays Nothing until
        ''' assigned.
        ''' </summary>
        Private _processingResult As ProcessingResult
#End Region
#Region "Properties"
        Public Property pProcessingResult As ProcessingResult
            Get
                Return _processingResult
            End Get
            Set(value As ProcessingResult)
                _processingResult = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the caller's list reference itself, so later changes made through
        ''' either reference are seen by both.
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
#Region "Constructor"
#End Region
    End Class
    <Serializable>
    Public Class AnimalRisk
#Region "Fields"
        Private _riskItemCode As String
        Private _riskCondition As Codelist(Of ERiskCondition)
        Private _riskStatus As Codelist(Of ERiskStatus)
        Private _description As String
        ''' <summary>
        ''' Nullable, so Nothing marks a date that was not supplied, which is distinct from Date's
        ''' default value; pDateUntil behaves the same way.
        ''' </summary>
        Private _dateFrom As Date?
        Private _dateUntil As Date?
        Private _riskOrigin As Codelist(Of ERiskOrigin)
        ''' <summary>
        ''' These two flags have three states: True, False, or Nothing when no value was supplied.
        ''' Callers must handle Nothing, for example with GetValueOrDefault, which treats Nothing as
        ''' False.
        ''' </summary>
        Private _flagShow As Boolean?
        Private _flagOptimal As Boolean?
#End Region
#Region "Properties"
        Public Property pRiskItemCode As String
            Get
                Return _riskItemCode
            End Get
            Set(value As String)
                _riskItemCode = value
            End Set
        End Property
        Public Property pRiskCondition As Codelist(Of ERiskCondition)
            Get
                Return _riskCondition
            End Get
            Set(value As Codelist(Of ERiskCondition))
                _riskCondition = value
            End Set
        End Property
        Public Property pRiskStatus As Codelist(Of ERiskStatus)
            Get
                Return _riskStatus
            End Get
            Set(value As Codelist(Of ERiskStatus))
                _riskStatus = value
            End Set
        End Property
        Public Property pDescription As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property
        Public Property pDateFrom As Date?
            Get
                Return _dateFrom
            End Get
            Set(value As Date?)
                _dateFrom = value
            End Set
        End Property
        Public Property pDateUntil As Date?
            Get
                Return _dateUntil
            End Get
            Set(value As Date?)
                _dateUntil = value
            End Set
        End Property
        Public Property pRiskOrigin As Codelist(Of ERiskOrigin)
            Get
                Return _riskOrigin
            End Get
            Set(value As Codelist(Of ERiskOrigin))
                _riskOrigin = value
            End Set
        End Property
        Public Property pFlagShow As Boolean?
            Get
                Return _flagShow
            End Get
            Set(value As Boolean?)
                _flagShow = value
            End Set
        End Property
        Public Property pFlagOptimal As Boolean?
            Get
                Return _flagOptimal
            End Get
            Set(value As Boolean?)
                _flagOptimal = value
            End Set
        End Property

#End Region
#Region "Constructor"
#End Region
    End Class
End Namespace
