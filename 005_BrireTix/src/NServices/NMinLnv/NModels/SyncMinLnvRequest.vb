' Specialises the shared SyncRequest with this service's relation, animal-group enum and
' notification types.
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
    Public Class SyncMinLnvRequest
        Inherits BrireTix.NServices.NCommon.NModels.SyncRequest(Of SyncMinLnvRelation, EAnimalGroup, AnimalNotification, AnimalNotificationGroup)

        Public Sub New()
            ' Fills pRelation at construction, so a new request never has it as Nothing.
            Me.pRelation = New SyncMinLnvRelation()
        End Sub

    End Class


End Namespace
