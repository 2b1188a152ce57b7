Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' One animal's notification, as a synchronisation hands it on.
    ''' </summary>
    Public Interface IAnimalNotification
        ''' <summary>
        ''' All members are read-only except the three Relation properties at the end. The nullable
        ''' ones (notification number, birth date, gender, group and the number types) may hold no
        ''' value, so a caller checks HasValue before reading them.
        ''' </summary>
        ReadOnly Property pSyncType As ESyncType
        ReadOnly Property pNotificationNumber As Long?
        ReadOnly Property pDateMovement As Date
        ReadOnly Property pAnimalTagNumber As String
        ReadOnly Property pAnimalTagCountry As String
        ReadOnly Property pAnimalTagWorkNumber As String
        ReadOnly Property pAnimalBirthDate As Date?
        ReadOnly Property pAnimalGender As EAnimalGender?
        ReadOnly Property pAnimalHaircolor As String
        ReadOnly Property pAnimalBreed As String
        ReadOnly Property pAnimalGroup As EAnimalGroup?
        ReadOnly Property pMotherTagCountry As String
        ReadOnly Property pMotherTagNumber As String
        ReadOnly Property pMotherTagWorkNumber As String
        ReadOnly Property pTraderName As String
        ReadOnly Property pTraderNumber As String
        ''' <summary>
        ''' Each relation number has its own nullable type beside it, because a number alone does
        ''' not say whether it is a UBN, facility code, Betriebsnummer or country.
        ''' </summary>
        ReadOnly Property pTraderRelationNumberType As ERelationNumberType?
        ReadOnly Property pRelationNumber As String
        ReadOnly Property pRelationNumberType As ERelationNumberType?
        ReadOnly Property pBirthRelationNumber As String
        ReadOnly Property pBirthRelationNumberType As ERelationNumberType?
        ReadOnly Property pRevokedYN As Boolean
        ''' <summary>
        ''' These are the only settable members, so Relation objects can be attached to a
        ''' notification after it is created.
        ''' </summary>
        Property pRelation As Relation
        Property pTrader As Relation
        Property pBirthRelation As Relation
    End Interface
End Namespace
