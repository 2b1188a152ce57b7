' Defines the models for animal movement notifications: a generic Response that holds a list of
' notifications, a notification group exposed through IAnimalNotificationGroup, and a
' MovementNotification with its parties and facilities. A MovementNotification owns two child
' lists, of MovementNotificationParty and of MovementNotificationFacility, which its constructor
' creates empty so callers can add to them at once. AnimalNotificationGroup stores its values in
' read-write properties and gives interface callers a read-only view of them, mapping the
' notification date to pDateMovement and pRevoked to pRevokedYN. Every class is Serializable,
' keeps its state only in private backing fields, and has no validation in any setter.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NSanitrace.NEnums

Namespace NServices.NSanitrace.NModels
    ''' <summary>
    ''' The type parameter is constrained to AnimalNotification, so the list may hold that type or
    ''' any type derived from it, and code that uses a given instance sees the concrete type without
    ''' casting.
    ''' </summary>
    <Serializable>
    Public Class AnimalNotifications(Of TAnimalNotification As AnimalNotification)
        Inherits Response
#Region "Fields"
        ''' <summary>
        ''' Nothing on a new instance, since no constructor creates the list.
        ''' </summary>
        Private _notifications As IList(Of TAnimalNotification)
#End Region
#Region "Properties"
        Public Property pNotifications As IList(Of TAnimalNotification)
            Get
                Return _notifications
            End Get
            Set(value As IList(Of TAnimalNotification))
                _notifications = value
            End Set
        End Property

#End Region
#Region "Constructor"
#End Region
    End Class

    ''' <summary>
    ''' Groups a sync type, a notification date, a source, a revoked flag and a source relation. The
    ''' interface members are read-only and forward to the public properties, so values can only be
    ''' written through the class itself.
    ''' </summary>
    <Serializable>
    Public Class AnimalNotificationGroup
        Implements NInterfaces.IAnimalNotificationGroup
#Region "Fields"
        ''' <summary>
        ''' ESyncType comes from NCommon.NEnums, not from the Sanitrace enums imported above.
        ''' </summary>
        Private _pSyncType As NCommon.NEnums.ESyncType
        ''' <summary>
        ''' This Date is not nullable, so an unset group reports Date's default value rather than
        ''' Nothing.
        ''' </summary>
        Private _pNotificationDate As Date
        Private _pSource As String
        Private _pRevoked As Boolean
        ''' <summary>
        ''' The Relation object for the source; it is Nothing until assigned.
        ''' </summary>
        Private _pSourceRelation As Relation
#End Region
#Region "Properties"
        Public Property pSyncType As NCommon.NEnums.ESyncType
            Get
                Return _pSyncType
            End Get
            Set(value As NCommon.NEnums.ESyncType)
                _pSyncType = value
            End Set
        End Property
        Public Property pNotificationDate As Date
            Get
                Return _pNotificationDate
            End Get
            Set(value As Date)
                _pNotificationDate = value
            End Set
        End Property
        Public Property pSource As String
            Get
                Return _pSource
            End Get
            Set(value As String)
                _pSource = value
            End Set
        End Property
        Public Property pRevoked As Boolean
            Get
                Return _pRevoked
            End Get
            Set(value As Boolean)
                _pRevoked = value
            End Set
        End Property
        Public Property pSourceRelation As Relation
            Get
                Return _pSourceRelation
            End Get
            Set(value As Relation)
                _pSourceRelation = value
            End Set
        End Property
        'IAnimalNotificationGroup
        Private ReadOnly Property IAnimalNotificationGroup_pSyncType As NCommon.NEnums.ESyncType Implements NInterfaces.IAnimalNotificationGroup.pSyncType
            Get
                ' This is an explicit interface implementation. The private property keeps the
                ' member out of the class's own public surface, so
                ' IAnimalNotificationGroup.pSyncType returns the same value as the public
                ' pSyncType.
                Return pSyncType
            End Get
        End Property
        ''' <summary>
        ''' A public read-only alias: pDateMovement always equals pNotificationDate, so setting
        ''' pNotificationDate is the only way to change it.
        ''' </summary>
        ReadOnly Property pDateMovement As Date Implements NInterfaces.IAnimalNotificationGroup.pDateMovement
            Get
                Return pNotificationDate
            End Get
        End Property
        ''' <summary>
        ''' A private implementation that forwards to pSource, so interface callers can read the
        ''' source but cannot change it.
        ''' </summary>
        Private ReadOnly Property IAnimalNotificationGroup_pSource As String Implements NInterfaces.IAnimalNotificationGroup.pSource
            Get
                Return pSource
            End Get
        End Property
        ''' <summary>
        ''' Mirrors pRevoked; after pRevoked = True, reading pRevokedYN through the interface also
        ''' gives True.
        ''' </summary>
        ReadOnly Property pRevokedYN As Boolean Implements NInterfaces.IAnimalNotificationGroup.pRevokedYN
            Get
                Return pRevoked
            End Get
        End Property
#End Region
#Region "Constructor"
#End Region
    End Class

    ''' <summary>
    ''' A single movement notification: a number, a coded type and status, movement and receive
    ''' dates, a coded animal group, subgroup and condition, an optional animal count, and the
    ''' parties and facilities involved.
    ''' </summary>
    <Serializable>
    Public Class MovementNotification
        Inherits Response
#Region "Fields"
        'Notification properties
        Private _noticationNumber As Long
        ''' <summary>
        ''' The Codelist fields for type and status start as Nothing; only the two lists are created
        ''' in the constructor.
        ''' </summary>
        Private _notificationType As Codelist(Of ENotificationType)
        Private _notificationStatus As Codelist(Of ENotificationStatus)
        ''' <summary>
        ''' Only the receive date below is nullable and can be left as Nothing; an unset movement
        ''' date reads as Date's default value.
        ''' </summary>
        Private _movementDate As Date
        Private _receiveDate As Date?
        Private _animalGroup As Codelist(Of EAnimalGroup)
        Private _animalSubGroup As Codelist(Of EAnimalSubGroup)
        Private _animalCondition As Codelist(Of EAnimalCondition)
        ''' <summary>
        ''' A nullable count, where Nothing means no count was given, which is different from zero
        ''' animals.
        ''' </summary>
        Private _numberOfAnimals As Integer?
        'Facilities and parties
        Private _parties As IList(Of MovementNotificationParty)
        ''' <summary>
        ''' The constructor fills this with an empty list, as it does _parties.
        ''' </summary>
        Private _facilities As IList(Of MovementNotificationFacility)
#End Region
#Region "Properties"
        ''' <summary>
        ''' Typed as Long, so the number reads 0 rather than Nothing when it is unset.
        ''' </summary>
        Public Property pNoticationNumber As Long
            Get
                Return _noticationNumber
            End Get
            Set(value As Long)
                _noticationNumber = value
            End Set
        End Property
        Public Property pNotificationType As Codelist(Of ENotificationType)
            Get
                Return _notificationType
            End Get
            Set(value As Codelist(Of ENotificationType))
                _notificationType = value
            End Set
        End Property
        Public Property pNotificationStatus As Codelist(Of ENotificationStatus)
            Get
                Return _notificationStatus
            End Get
            Set(value As Codelist(Of ENotificationStatus))
                _notificationStatus = value
            End Set
        End Property
        Public Property pMovementDate As Date
            Get
                Return _movementDate
            End Get
            Set(value As Date)
                _movementDate = value
            End Set
        End Property
        Public Property pReceiveDate As Date?
            Get
                Return _receiveDate
            End Get
            Set(value As Date?)
                _receiveDate = value
            End Set
        End Property
        'Animals
        Public Property pAnimalGroup As Codelist(Of EAnimalGroup)
            Get
                Return _animalGroup
            End Get
            Set(value As Codelist(Of EAnimalGroup))
                _animalGroup = value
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
        Public Property pAnimalCondition As Codelist(Of EAnimalCondition)
            Get
                Return _animalCondition
            End Get
            Set(value As Codelist(Of EAnimalCondition))
                _animalCondition = value
            End Set
        End Property
        Public Property pNumberOfAnimals As Integer?
            Get
                Return _numberOfAnimals
            End Get
            Set(value As Integer?)
                _numberOfAnimals = value
            End Set
        End Property
        'Parties
        Public Property pParties As IList(Of MovementNotificationParty)
            Get
                ' The setter replaces the list created in the constructor; if Nothing is assigned,
                ' later readers get Nothing instead of a list.
                Return _parties
            End Get
            Set(value As IList(Of MovementNotificationParty))
                _parties = value
            End Set
        End Property

        'Facilities
        Public Property pFacilities As IList(Of MovementNotificationFacility)
            Get
                ' As with pParties, assigning through this setter drops the constructor's empty
                ' list, and assigning Nothing leaves no list to add to.
                Return _facilities
            End Get
            Set(value As IList(Of MovementNotificationFacility))
                _facilities = value
            End Set
        End Property

#End Region
#Region "Constructor"
        ''' <summary>
        ''' Creates both child lists empty, so pParties and pFacilities can be appended to right
        ''' after construction without a Nothing check.
        ''' </summary>
        Public Sub New()
            ' List(Of T) is the concrete type behind the IList properties.
            _parties = New List(Of MovementNotificationParty)
            _facilities = New List(Of MovementNotificationFacility)
        End Sub
#End Region
    End Class

    ''' <summary>
    ''' A party named on a notification, identified by a coded party type and a party code, with the
    ''' party's name, address, zip code, city, coded country and phone.
    ''' </summary>
    <Serializable>
    Public Class MovementNotificationParty
#Region "Fields"
        'Notification party
        Private _notificationPartyType As Codelist(Of ENotificationPartyType)
        ''' <summary>
        ''' The party code is a free string, and its setter does no format check.
        ''' </summary>
        Private _partyCode As String
        'Facility
        Private _name As String
        Private _address As String
        Private _zipcode As String
        Private _city As String
        Private _country As Codelist(Of ECountryIso)
        Private _phone As String
#End Region
#Region "Properties"
        Public Property pNotificationPartyType As Codelist(Of ENotificationPartyType)
            Get
                Return _notificationPartyType
            End Get
            Set(value As Codelist(Of ENotificationPartyType))
                _notificationPartyType = value
            End Set
        End Property
        Public Property pPartyCode As String
            Get
                Return _partyCode
            End Get
            Set(value As String)
                _partyCode = value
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

#End Region
#Region "Constructor"
#End Region
    End Class

    ''' <summary>
    ''' A facility named on a notification, with a coded role on the notification, a coded location
    ''' type, a facility code and the same contact fields as a party.
    ''' </summary>
    <Serializable>
    Public Class MovementNotificationFacility
#Region "Fields"
        'Notification facility
        Private _notificationFacilityType As Codelist(Of ENotificationFacilityType)
        ''' <summary>
        ''' The location type is kept apart from the notification facility type, so one facility
        ''' carries two independent codes.
        ''' </summary>
        Private _facilityLocationType As Codelist(Of EFacilityLocationType)
        'Facility
        Private _facilityCode As String
        Private _name As String
        Private _address As String
        Private _zipcode As String
        Private _city As String
        Private _country As Codelist(Of ECountryIso)
        Private _phone As String
#End Region
#Region "Properties"
        ''' <summary>
        ''' Returns only the facility code, so a list or debugger shows each facility by its code;
        ''' two facilities with the same code produce the same string.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return pFacilityCode
        End Function
        Public Property pNotificationFacilityType As Codelist(Of ENotificationFacilityType)
            Get
                Return _notificationFacilityType
            End Get
            Set(value As Codelist(Of ENotificationFacilityType))
                _notificationFacilityType = value
            End Set
        End Property
        Public Property pFacilityLocationType As Codelist(Of EFacilityLocationType)
            Get
                Return _facilityLocationType
            End Get
            Set(value As Codelist(Of EFacilityLocationType))
                _facilityLocationType = value
            End Set
        End Property
        ''' <summary>
        ''' This code is what ToString returns, so changing it changes how the facility is
        ''' displayed.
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

#End Region
#Region "Constructor"
#End Region
    End Class
End Namespace
