Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NCommon.NInterfaces
Namespace NServices.NCommon
    ''' <summary>
    ''' Abstract base for one synchronisation run. It keeps the request passed to the constructor, a
    ''' notification list and an animal group that subclasses set, and a counter used in progress
    ''' messages. mExecute does nothing here, so subclasses supply the actual work.
    ''' </summary>
    Public MustInherit Class AnimalSynchronisation(Of TSyncRelation,
        TEAnimalGroup,
        TAnimalNotification As IAnimalNotification,
        TAnimalNotificationGroup As IAnimalNotificationGroup)

        Implements IDisposable

        Private _animalNotifications As IList(Of TAnimalNotification)
        Private _animalGroup As TEAnimalGroup
        ''' <summary>
        ''' Number of animals checked so far. Subclasses advance it because it is protected, and
        ''' mNotifyClient uses it as the numerator of the progress text.
        ''' </summary>
        Protected _notifyAnimalChecked As Int32 = 0
        ''' <summary>
        ''' Lookup keyed by Relation. It starts empty in the constructor and subclasses reach it
        ''' through pRelationDetails. Dispose sets it to Nothing, so pRelationDetails returns
        ''' Nothing after disposal.
        ''' </summary>
        Private _relationDetails As Dictionary(Of Relation, Relation)

        Public Sub New(iSynchronisationRequest As SyncRequest(Of TSyncRelation,
                                                                TEAnimalGroup,
                                                                TAnimalNotification,
                                                                TAnimalNotificationGroup))
            pSynchronisationRequest = iSynchronisationRequest
            _relationDetails = New Dictionary(Of Relation, Relation)
        End Sub

        ''' <summary>
        ''' Empty by default; a subclass override holds the synchronisation steps.
        ''' </summary>
        Public Overridable Sub mExecute()
        End Sub

        Protected Overridable Sub mSetAnimalGroup(iAnimalGroup As TEAnimalGroup)
            _animalGroup = iAnimalGroup
        End Sub

        ''' <summary>
        ''' Drops the references to the notification list and the relation lookup, then forces a
        ''' garbage collection. The animal group and the request property are left as they are.
        ''' </summary>
        Overridable Sub Dispose() Implements IDisposable.Dispose
            _animalNotifications = Nothing

            _relationDetails = Nothing
            GC.Collect()
        End Sub


        Protected Property pSynchronisationRequest As SyncRequest(Of TSyncRelation,
                                                                TEAnimalGroup,
                                                                TAnimalNotification,
                                                                TAnimalNotificationGroup)


        Protected Sub mSetAnimalNotifications(iAnimalNotifications As IList(Of TAnimalNotification))
            _animalNotifications = iAnimalNotifications
        End Sub
        ''' <summary>
        ''' Reports progress as "checked/total" text through the request's callback. For example, a
        ''' counter of 3 with a total of 10 sends "3/10". When pNotifyClient is Nothing, nothing is
        ''' sent.
        ''' </summary>
        Protected Sub mNotifyClient(iRequestSynchronisation As SyncRequest(Of TSyncRelation,
                                                                TEAnimalGroup,
                                                                TAnimalNotification,
                                                                TAnimalNotificationGroup),
                                    iTotaalNotifications As Integer)
            If (iRequestSynchronisation.pNotifyClient IsNot Nothing) Then
                iRequestSynchronisation.pNotifyClient.Invoke($"{_notifyAnimalChecked}/{iTotaalNotifications}")
            End If
        End Sub

        Public ReadOnly Property pAnimalNotifications As IList(Of TAnimalNotification)
            Get
                Return _animalNotifications
            End Get
        End Property

        ''' <summary>
        ''' Nested helper that stores a parent synchronisation, a request and a fixed offset. Code
        ''' that reports progress can then call it without holding the parent or the request.
        ''' </summary>
        Public Class DoNotifyNotifications

            Private _currentAnimalNotifications As Int32
            Private _parent As AnimalSynchronisation(Of TSyncRelation, TEAnimalGroup, TAnimalNotification, TAnimalNotificationGroup)
            Private _requestSynchronisation As SyncRequest(Of TSyncRelation,
                                                                    TEAnimalGroup,
                                                                    TAnimalNotification,
                                                                    TAnimalNotificationGroup)

            Sub New(iParent As AnimalSynchronisation(Of TSyncRelation, TEAnimalGroup, TAnimalNotification, TAnimalNotificationGroup),
                    iRequestSynchronisation As SyncRequest(Of TSyncRelation,
                                                                    TEAnimalGroup,
                                                                    TAnimalNotification,
                                                                    TAnimalNotificationGroup),
                    iCurrentAnimalNotifications As Int32)

                _parent = iParent
                _requestSynchronisation = iRequestSynchronisation
                _currentAnimalNotifications = iCurrentAnimalNotifications
            End Sub
            ''' <summary>
            ''' Adds the stored offset to the given count to form the total. With an offset of 20
            ''' and a count of 5, the parent sends "n/25", where n is its own checked counter.
            ''' </summary>
            Public Sub mNotifyClient(icount As Int32)
                _parent.mNotifyClient(_requestSynchronisation, icount + _currentAnimalNotifications)
            End Sub

        End Class

        Protected ReadOnly Property pRelationDetails As Dictionary(Of Relation, Relation)
            Get
                Return _relationDetails
            End Get
        End Property
    End Class

End Namespace
