' Declares public completion events on a SOAP HTTP client proxy, one per remote operation,
' covering session handling, exchange data submission, scheduling, order state, batched execution,
' user setup and deletion of base records. Each event is typed by its own handler delegate, so
' subscribers receive operation-specific arguments. Because the class is partial, these events
' join the proxy's other members declared under the same name and namespace.
Option Strict On
Option Explicit On


Namespace ref.nl.dalnora.portal
    
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each session event has its own delegate type, so a handler written for one cannot be
        ''' attached to another unless the signatures match.
        ''' </summary>
        Public Event mSessionOpenCompleted As mSessionOpenCompletedEventHandler
        
        Public Event mSessionCloseCompleted As mSessionCloseCompletedEventHandler
        
        Public Event mSessionRecoveryCompleted As mSessionRecoveryCompletedEventHandler
        
        ''' <summary>
        ''' These four events cover the exchange additions: messages, animal info, measurements and
        ''' imported data.
        ''' </summary>
        Public Event mAddExchMessageCompleted As mAddExchMessageCompletedEventHandler
        
        Public Event mAddExchAnimalInfoCompleted As mAddExchAnimalInfoCompletedEventHandler
        
        Public Event mAddExchHbMeasurementCompleted As mAddExchHbMeasurementCompletedEventHandler
        
        Public Event mAddExchImportDataCompleted As mAddExchImportDataCompletedEventHandler
        
        Public Event mSaveStadScheduleCompleted As mSaveStadScheduleCompletedEventHandler
        
        Public Event mUpdateFdorOrderStateCompleted As mUpdateFdorOrderStateCompletedEventHandler
        
        Public Event mExecuteMultipleCompleted As mExecuteMultipleCompletedEventHandler
        
        Public Event mAddBaseUserCompleted As mAddBaseUserCompletedEventHandler
        
        Public Event mAddBaseUserRelationCompleted As mAddBaseUserRelationCompletedEventHandler
        
        ''' <summary>
        ''' From here to the end, each deletion operation gets its own event and delegate.
        ''' </summary>
        Public Event mDeleteBaseAnimalCompleted As mDeleteBaseAnimalCompletedEventHandler
        
        Public Event mDeleteBaseAnimalMovementGroupCompleted As mDeleteBaseAnimalMovementGroupCompletedEventHandler
        
        Public Event mDeleteBaseAnimalMovementGroupItemCompleted As mDeleteBaseAnimalMovementGroupItemCompletedEventHandler
        
        Public Event mDeleteBaseArticleCompleted As mDeleteBaseArticleCompletedEventHandler
        
        Public Event mDeleteBaseDeliveryMomentCompleted As mDeleteBaseDeliveryMomentCompletedEventHandler
        
        Public Event mDeleteBasePackagingCompleted As mDeleteBasePackagingCompletedEventHandler
        
        Public Event mDeleteBaseRelationCompleted As mDeleteBaseRelationCompletedEventHandler
        
        Public Event mDeleteBaseRelationAnimalCompleted As mDeleteBaseRelationAnimalCompletedEventHandler
        
        Public Event mDeleteBaseRelationHerdCompleted As mDeleteBaseRelationHerdCompletedEventHandler
        
    End Class
    
End Namespace
