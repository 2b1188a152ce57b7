' Holds the header of a group of animal notifications and exposes it through
' IAnimalNotificationGroup. The notification date serves as the movement date, the source relation
' is given as its ToString text or Nothing when unset, and the revoked flag passes through
' unchanged. The interface values are derived from the settable properties on each read.
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NMinLnv.NModels
    <Serializable()> Public Class AnimalNotificationGroup
        Implements IAnimalNotificationGroup

        Public Property pSyncType As ESyncType Implements IAnimalNotificationGroup.pSyncType
        Public Property pNotificationDate As Date
        Public Property pRevoked As Boolean
        Public Property pSourceRelation As Relation

#Region "IAnimalNotificationGroup"
        Public ReadOnly Property pDateMovement As Date Implements IAnimalNotificationGroup.pDateMovement
            Get
                Return pNotificationDate
            End Get
        End Property

        Public ReadOnly Property pSource As String Implements IAnimalNotificationGroup.pSource
            Get
                Return If(pSourceRelation Is Nothing, Nothing, pSourceRelation.ToString)
            End Get
        End Property

        Public ReadOnly Property pRevokedYN As Boolean Implements IAnimalNotificationGroup.pRevokedYN
            Get
                Return pRevoked
            End Get
        End Property
#End Region
    End Class
End Namespace
