' Response payload that carries a list of AnimalNotification items, or items of a subclass,
' together with their processing result.
Namespace NServices.NMinLnv.NModels
    <Serializable()> Public Class AnimalNotifications(Of TAnimalNotification As AnimalNotification)
        Inherits NCommon.Response


        Public Property pNotifications As IList(Of TAnimalNotification)
        Public Property pProcessingResult As ProcessingResult
    End Class
End Namespace
