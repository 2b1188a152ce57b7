' Declares, on the partial SOAP client proxy class Index (derived from SoapHttpClientProtocol),
' one public completion event per remote operation, from the Exch and Slhs, Slin and Stad lookups
' to the SaveBase writes. Callers subscribe with AddHandler or WithEvents, and each event takes
' its arguments from its matching handler delegate type. Option Strict Off allows late binding and
' implicit narrowing conversions in this part of the class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These are instance events, not Shared, so a handler attached to one Index object is
        ''' never called through another Index object.
        ''' </summary>
        Public Event mGetExchHbMeasurementCompleted As mGetExchHbMeasurementCompletedEventHandler
        
        Public Event mGetExchImportDataCompleted As mGetExchImportDataCompletedEventHandler
        
        Public Event mGetExchExportDataCompleted As mGetExchExportDataCompletedEventHandler
        
        Public Event mGetExchMessageCompleted As mGetExchMessageCompletedEventHandler
        
        Public Event mGetExchMessageTypeCompleted As mGetExchMessageTypeCompletedEventHandler
        
        Public Event mGetExchRelationStampCompleted As mGetExchRelationStampCompletedEventHandler
        
        Public Event mGetExchRelationTemplateCompleted As mGetExchRelationTemplateCompletedEventHandler
        
        Public Event mGetExchTreatmentCompleted As mGetExchTreatmentCompletedEventHandler
        
        Public Event mGetSlhsOrderCompleted As mGetSlhsOrderCompletedEventHandler
        
        Public Event mGetSlinInvoiceStateCompleted As mGetSlinInvoiceStateCompletedEventHandler
        
        Public Event mGetStadRelationWeeksheetPartAnimalMovementCompleted As mGetStadRelationWeeksheetPartAnimalMovementCompletedEventHandler
        
        Public Event mIsAvailableCompleted As mIsAvailableCompletedEventHandler
        
        ''' <summary>
        ''' Because each event is declared with a delegate type rather than a parameter list,
        ''' changing that delegate's signature changes what every subscribed handler must accept.
        ''' </summary>
        Public Event mSaveBaseAnimalCompleted As mSaveBaseAnimalCompletedEventHandler
        
        Public Event mSaveBaseAnimalMovementGroupCompleted As mSaveBaseAnimalMovementGroupCompletedEventHandler
        
        Public Event mSaveBaseAnimalMovementGroupItemCompleted As mSaveBaseAnimalMovementGroupItemCompletedEventHandler
        
        Public Event mSaveBaseArticleCompleted As mSaveBaseArticleCompletedEventHandler
        
        Public Event mSaveBaseDeliveryMomentCompleted As mSaveBaseDeliveryMomentCompletedEventHandler
        
        Public Event mSaveBasePackagingCompleted As mSaveBasePackagingCompletedEventHandler
        
        Public Event mSaveBaseRelationCompleted As mSaveBaseRelationCompletedEventHandler
        
        Public Event mSaveBaseRelationAnimalCompleted As mSaveBaseRelationAnimalCompletedEventHandler
        
        ''' <summary>
        ''' The proxy's event delegates keep references to subscribers, so handlers added with
        ''' AddHandler should be removed with RemoveHandler when no longer needed.
        ''' </summary>
        Public Event mSaveBaseRelationHerdCompleted As mSaveBaseRelationHerdCompletedEventHandler
        
    End Class
    
End Namespace
