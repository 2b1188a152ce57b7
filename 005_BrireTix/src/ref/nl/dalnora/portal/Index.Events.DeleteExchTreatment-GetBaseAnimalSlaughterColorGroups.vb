' Declares public events on a SOAP HTTP client class, for delete operations and for base-data
' lookups, that callers can subscribe to. Index is partial, so these events join the members of
' its other declarations into one class. Each event is typed by its own handler delegate, so any
' subscriber must match that delegate's signature. Only code inside Index can raise them with
' RaiseEvent.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribe with AddHandler, or with a WithEvents field and a Handles clause. RaiseEvent
        ''' does nothing when an event has no subscribers, so raising one needs no null check first.
        ''' </summary>
        Public Event mDeleteExchTreatmentCompleted As mDeleteExchTreatmentCompletedEventHandler
        
        Public Event mDeleteFdorArticleProductionTypeCompleted As mDeleteFdorArticleProductionTypeCompletedEventHandler
        
        Public Event mDeleteFdorDeliveryMomentCompleted As mDeleteFdorDeliveryMomentCompletedEventHandler
        
        Public Event mDeleteFdorRelationArticleCompleted As mDeleteFdorRelationArticleCompletedEventHandler
        
        Public Event mDeleteSlinChainCompleted As mDeleteSlinChainCompletedEventHandler
        
        Public Event mDeleteSlinInvoiceCompleted As mDeleteSlinInvoiceCompletedEventHandler
        
        Public Event mDeleteSlinPaymethodCompleted As mDeleteSlinPaymethodCompletedEventHandler
        
        Public Event mDeleteStadRelationArticleCompleted As mDeleteStadRelationArticleCompletedEventHandler
        
        Public Event mGetBaseAddressTypeCompleted As mGetBaseAddressTypeCompletedEventHandler
        
        Public Event mGetBaseAnimalBreedCompleted As mGetBaseAnimalBreedCompletedEventHandler
        
        Public Event mGetBaseAnimalClassificationCompleted As mGetBaseAnimalClassificationCompletedEventHandler
        
        Public Event mGetBaseAnimalGenderCompleted As mGetBaseAnimalGenderCompletedEventHandler
        
        Public Event mGetBaseAnimalGroupCompleted As mGetBaseAnimalGroupCompletedEventHandler
        
        Public Event mGetBaseAnimalHaircolorCompleted As mGetBaseAnimalHaircolorCompletedEventHandler
        
        Public Event mGetBaseAnimalHealthProblemCompleted As mGetBaseAnimalHealthProblemCompletedEventHandler
        
        Public Event mGetBaseAnimalHealthStateCompleted As mGetBaseAnimalHealthStateCompletedEventHandler
        
        Public Event mGetBaseAnimalMovementTypeCompleted As mGetBaseAnimalMovementTypeCompletedEventHandler
        
        Public Event mGetBaseAnimalProductionTargetCompleted As mGetBaseAnimalProductionTargetCompletedEventHandler
        
        Public Event mGetBaseAnimalRemarkCompleted As mGetBaseAnimalRemarkCompletedEventHandler
        
        ''' <summary>
        ''' Each event keeps its own list of handlers. A handler attached to one event gets no calls
        ''' from any other, even though all the names follow the same Completed pattern.
        ''' </summary>
        Public Event mGetBaseAnimalSlaughterColorGroupsCompleted As mGetBaseAnimalSlaughterColorGroupsCompletedEventHandler
        
    End Class
    
End Namespace
