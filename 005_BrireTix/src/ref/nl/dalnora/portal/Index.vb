' Client proxy for a SOAP web service. The class derives from SoapHttpClientProtocol, so the base
' class handles serializing requests, sending them over HTTP to the address in Url, and reading
' the replies. The constructor sets that address, and SessionValue keeps one Session object on the
' instance. Alongside these sit one SendOrPostCallback field for each service operation and public
' Completed events named after some of those operations. All of this state belongs to the
' instance, so every thread that uses one proxy sees the same Url, session and event subscribers.
' Option Strict Off lets implicit narrowing conversions and late-bound calls compile here, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IndexSoap", [Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for SessionValue. It starts as Nothing and stays Nothing until a caller
        ''' assigns it, because the constructor never touches it.
        ''' </summary>
        Private sessionValueField As Session
        
        ''' <summary>
        ''' Each operation gets one field, named m plus the operation plus OperationCompleted.
        ''' SendOrPostCallback is the delegate type that SynchronizationContext.Post and
        ''' AsyncOperation.PostOperationCompleted accept; it runs a routine with a single state
        ''' object on the target context. None of these fields has an initializer and the
        ''' constructor does not set them, so each one starts as Nothing.
        ''' </summary>
        Private mSaveSlinInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveSlinPaymethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveSlhsProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveStadRelationArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveStadScheduleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mUpdateFdorOrderStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mExecuteMultipleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Nothing in this class enforces an order among the session open, close and recovery
        ''' operations. The fields for those operations are independent of one another and of the
        ''' data operations around them.
        ''' </summary>
        Private mSessionOpenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSessionCloseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSessionRecoveryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mAddBaseUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mAddBaseUserRelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mAddExchMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mAddExchAnimalInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mAddExchHbMeasurementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mAddExchImportDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Delete fields match the Save fields entity for entity, for example DeleteBaseAnimal
        ''' here and SaveBaseAnimal further down. There are 17 Delete fields against 18 Save fields;
        ''' the extra one is SaveSlhsProduct, which has no Delete counterpart.
        ''' </summary>
        Private mDeleteBaseAnimalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseAnimalMovementGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseAnimalMovementGroupItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseDeliveryMomentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBasePackagingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseRelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseRelationAnimalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteBaseRelationHerdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteExchTreatmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteFdorArticleProductionTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteFdorDeliveryMomentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteFdorRelationArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteSlinChainOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteSlinInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteSlinPaymethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mDeleteStadRelationArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This Get group holds 44 fields, all for read operations, running from GetBaseAddressType
        ''' to GetStadRelationWeeksheetPartAnimalMovement. As with the other groups, the only link
        ''' between a field and its operation is the shared name.
        ''' </summary>
        Private mGetBaseAddressTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalBreedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalClassificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalGenderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalHaircolorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalHealthProblemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalHealthStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalMovementTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalProductionTargetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalRemarkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalSlaughterColorGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalSlaughterFatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalSlaughterSeuropOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseAnimalSlaughterTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseArticleContentTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseArticleGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseCountryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseLanguageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseMailAddressTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseOrderStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBasePackagingGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBasePhoneTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseRelationHerdTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseRelationNumberTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseUnitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetBaseRelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchAnimalInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchAnimalInfoOverviewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchCodelistOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchHbMeasurementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchImportDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchExportDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchMessageTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchRelationStampOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchRelationTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetExchTreatmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetSlhsOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetSlinInvoiceStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mGetStadRelationWeeksheetPartAnimalMovementOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsAvailable is the one operation whose name carries none of the Add, Delete, Get, Save,
        ''' Update, Execute or Session prefixes used by the others.
        ''' </summary>
        Private mIsAvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseAnimalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseAnimalMovementGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseAnimalMovementGroupItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseDeliveryMomentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBasePackagingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseRelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseRelationAnimalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveBaseRelationHerdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveExchTreatmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveFdorArticleProductionTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveFdorDeliveryMomentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveFdorRelationArticleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mSaveSlinChainOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MyBase.New runs first so that the base protocol sets up its defaults, and the Url
        ''' assignment then replaces the default endpoint. Callers can still send an instance
        ''' elsewhere by setting Url again before making a request, because nothing here locks the
        ''' value.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://service.example/webservice/Index.asmx"
        End Sub
        
        ''' <summary>
        ''' A plain get and set with no validation. Assigning Nothing clears the stored session, and
        ''' reading before any assignment returns Nothing.
        ''' </summary>
        Public Property SessionValue() As Session
            Get
                Return Me.sessionValueField
            End Get
            Set
                Me.sessionValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Four Completed events are declared, each with its own handler delegate type. In Visual
        ''' Basic only code inside this class can raise them with RaiseEvent, while outside code
        ''' subscribes with AddHandler, or with WithEvents and Handles.
        ''' </summary>
        Public Event mSaveSlinInvoiceCompleted As mSaveSlinInvoiceCompletedEventHandler
        
        Public Event mSaveSlinPaymethodCompleted As mSaveSlinPaymethodCompletedEventHandler
        
        Public Event mSaveSlhsProductCompleted As mSaveSlhsProductCompletedEventHandler
        
        Public Event mSaveStadRelationArticleCompleted As mSaveStadRelationArticleCompletedEventHandler
        
    End Class
    
End Namespace
