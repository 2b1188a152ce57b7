Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces


Namespace NServices.NCommon.NModels
  ''' <summary>
  ''' The request gathers the relation, the animal group and the caller-supplied callbacks, plus at
  ''' most one date window per ESyncType in pTypeOfSynchronisation.
  ''' </summary>
  Public Class SyncRequest(Of TSyncRelation,
                              TEAnimalGroup,
                              TAnimalNotification As IAnimalNotification,
                              TAnimalNotificationGroup As IAnimalNotificationGroup)

#Region "Methods"
    Public Sub mAddSyncObject(ByVal iSyncType As ESyncType,
                              Optional ByVal iFromDate As Nullable(Of Date) = Nothing,
                              Optional ByVal iUntilDate As Nullable(Of Date) = Nothing)

      '==== Bepaal parameters ====
      Dim syncObject As New SyncObject
      ' Omitted dates leave the matching property Nothing, rather than being set to a default
      ' date.
      If iFromDate IsNot Nothing Then syncObject.pFromDate = iFromDate
      If iUntilDate IsNot Nothing Then syncObject.pUntilDate = iUntilDate

      '==== Add ====
      If pTypeOfSynchronisation.ContainsKey(iSyncType) Then pTypeOfSynchronisation(iSyncType) = syncObject
      ' Together with the previous line, this acts as an upsert: a second call for the same sync
      ' type replaces the earlier window instead of throwing on a duplicate key.
      If Not pTypeOfSynchronisation.ContainsKey(iSyncType) Then pTypeOfSynchronisation.Add(iSyncType, syncObject)
    End Sub

    Public Sub mRemoveSyncObject(ByVal iSyncType As ESyncType)
      ' Removing a type that was never added does nothing.
      If pTypeOfSynchronisation.ContainsKey(iSyncType) Then pTypeOfSynchronisation.Remove(iSyncType)
    End Sub
#End Region


#Region "Properties"
    Public Property pAnimalGroup As TEAnimalGroup
    Public Property pRelation As TSyncRelation
    ''' <summary>
    ''' The dictionary is created once per instance. Callers cannot replace it but can change its
    ''' entries.
    ''' </summary>
    Public ReadOnly Property pTypeOfSynchronisation As New Dictionary(Of ESyncType, SyncObject)
    Public Property pAddToAnimalListYN As Func(Of IAnimalNotification, ESyncType, Boolean)

    ''' <summary>
    ''' Passing False makes use a compiler warning, not an error. Unlike this property, pSaveAnimals
    ''' takes the interface types and any IEnumerable.
    ''' </summary>
    <Obsolete("Gebruik pSaveAnimals vanaf versie 68 van het portaal", False)>
    Public Property pSaveAnimalList As Func(Of TAnimalNotificationGroup, List(Of TAnimalNotification), Boolean)
    Public Property pSaveAnimals As Func(Of IAnimalNotificationGroup, IEnumerable(Of IAnimalNotification), Boolean)
    Public Property pNotifyClient As Action(Of String)
    Public Property pProcessAnimalList As Func(Of Boolean)

    Public Property pAnimalDetailsYN As Boolean
    Public Property pRelationDetailsYN As Boolean
    Public Property pBirthRelationDetailsYN As Boolean

    ''' <summary>
    ''' Being nullable, each of these has a third, unset state besides True and False.
    ''' </summary>
    Public Property pArrivalOnRelationYN As Boolean?
    Public Property pRemovalOnRelationYN As Boolean?


#End Region
  End Class
End Namespace
