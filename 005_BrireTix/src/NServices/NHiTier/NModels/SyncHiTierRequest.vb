Imports BrireTix.NServices.NHiTier.NEnums

Namespace NServices.NHiTier.NModels
    ''' <summary>
    ''' The constructor sets pRelation to a new SyncHiTierRelation, so a fresh request carries the
    ''' HiTier relation type.
    ''' </summary>
    <Serializable>
    Public Class SyncHiTierRequest
        Inherits NCommon.NModels.SyncRequest(Of SyncHiTierRelation, EAnimalGroup, AnimalNotification, AnimalNotificationGroup)

#Region "Constructor"

        ''' <summary>
        ''' Creates a new instance.
        ''' </summary>
        Public Sub New()
            'Replace Relation with sub class
            pRelation = New SyncHiTierRelation
        End Sub

#End Region

    End Class
End Namespace
