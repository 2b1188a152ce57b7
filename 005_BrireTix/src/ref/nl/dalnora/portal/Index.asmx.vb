' Declares a SOAP client proxy for a portal web service and the XML-serializable classes that
' carry its data. Each operation on Index is offered in three forms that reach the same remote
' method: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based Async call
' whose completion is turned into a CompletedEventArgs object and raised as an event. The
' synchronous and Begin paths wrap the single request object in an Object array for the base
' protocol class, and read the typed response back from element zero of the returned array. The
' remaining classes are plain property bags that XmlSerializer maps to and from the service's
' namespace. Nesting runs from order to order lines to products, with General_Identifier used as a
' shared two-part key. Session is written into the envelope as a SOAP header.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginmSaveFdorDeliveryMoment(ByVal iRequest As SaveFdorDeliveryMoment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the remote call on a worker and returns at once. The IAsyncResult it returns
            ' must be handed to EndmSaveFdorDeliveryMoment to get the response and to surface any
            ' failure. The callback, if given, fires when the reply or an error has arrived.
            Return Me.BeginInvoke("mSaveFdorDeliveryMoment", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveFdorDeliveryMoment(ByVal asyncResult As System.IAsyncResult) As SaveFdorDeliveryMoment_Response
            ' Blocks until the call started by the matching Begin method has finished. If the
            ' request failed, for example on a SOAP fault or an HTTP error, the exception is
            ' thrown here rather than from the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The base class returns the return value first and any out parameters after it.
            ' Element zero is therefore the deserialized response body, and CType fails with an
            ' InvalidCastException if it holds another type.
            Return CType(results(0),SaveFdorDeliveryMoment_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveFdorDeliveryMomentAsync(ByVal iRequest As SaveFdorDeliveryMoment_Request)
            ' Convenience overload that passes Nothing as the user state. Handlers then see
            ' Nothing in UserState and cannot tell this call apart from other Nothing-state calls.
            ' CancelAsync(Nothing) is the only way to target it.
            Me.mSaveFdorDeliveryMomentAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveFdorDeliveryMomentAsync(ByVal iRequest As SaveFdorDeliveryMoment_Request, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so each later
            ' call reuses the same SendOrPostCallback instead of allocating a new one.
            If (Me.mSaveFdorDeliveryMomentOperationCompleted Is Nothing) Then
                Me.mSaveFdorDeliveryMomentOperationCompleted = AddressOf Me.OnmSaveFdorDeliveryMomentOperationCompleted
            End If
            ' Returns immediately. When the call finishes, the base class invokes the cached
            ' callback through the synchronization context captured at this point, so in a UI
            ' application the completed event is raised on the caller's thread. userState is
            ' carried through unchanged to the event args.
            Me.InvokeAsync("mSaveFdorDeliveryMoment", New Object() {iRequest}, Me.mSaveFdorDeliveryMomentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the event-based path. It receives the base class's
        ''' InvokeCompletedEventArgs, typed only as Object because SendOrPostCallback takes a single
        ''' Object argument.
        ''' </summary>
        Private Sub OnmSaveFdorDeliveryMomentOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing field, which Visual Basic creates for every
            ' declared event, so that no args object is built when nobody has subscribed.
            ' RaiseEvent would itself do nothing in that case.
            If (Not (Me.mSaveFdorDeliveryMomentCompletedEvent) Is Nothing) Then
                ' The cast is safe only because the base class always passes
                ' InvokeCompletedEventArgs to this callback. Calling this method with another
                ' object would throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw results array, the error, the cancelled flag and the user state
                ' into the operation's own args type. A handler should check Error and Cancelled
                ' before using the result, since on failure or cancellation there is no response
                ' to read.
                RaiseEvent mSaveFdorDeliveryMomentCompleted(Me, New mSaveFdorDeliveryMomentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveFdorRelationArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveFdorRelationArticle(ByVal iRequest As SaveFdorRelationArticle_Request) As SaveFdorRelationArticle_Response
            ' Blocking call. The SOAP attributes above decide its shape: the member named
            ' SessionValue is written as a header, and the request goes as a literal document
            ' whose parameters are wrapped in an element named after the method. A SOAP fault
            ' comes back as a SoapException thrown from this line.
            Dim results() As Object = Me.Invoke("mSaveFdorRelationArticle", New Object() {iRequest})
            ' The single wrapped response element is deserialized into element zero. If the
            ' service's reply does not match the expected response class, this cast fails.
            Return CType(results(0),SaveFdorRelationArticle_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveFdorRelationArticle(ByVal iRequest As SaveFdorRelationArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same IAsyncResult pattern as the other Begin methods. The call carries the header
            ' and wrapping defined by the attributes on the synchronous mSaveFdorRelationArticle,
            ' because the base class looks up the method by the name given here.
            Return Me.BeginInvoke("mSaveFdorRelationArticle", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveFdorRelationArticle(ByVal asyncResult As System.IAsyncResult) As SaveFdorRelationArticle_Response
            ' Must receive the IAsyncResult from BeginmSaveFdorRelationArticle. Passing one from
            ' another operation's Begin call would hand back that operation's results, and the
            ' cast below would then fail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element zero holds the typed response, as in the synchronous form.
            Return CType(results(0),SaveFdorRelationArticle_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveFdorRelationArticleAsync(ByVal iRequest As SaveFdorRelationArticle_Request)
            ' Passes Nothing as the user state, so the completed event cannot tell concurrent
            ' calls made through this overload apart.
            Me.mSaveFdorRelationArticleAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveFdorRelationArticleAsync(ByVal iRequest As SaveFdorRelationArticle_Request, ByVal userState As Object)
            ' Lazily creates and caches the completion callback so that repeated calls share one
            ' delegate.
            If (Me.mSaveFdorRelationArticleOperationCompleted Is Nothing) Then
                Me.mSaveFdorRelationArticleOperationCompleted = AddressOf Me.OnmSaveFdorRelationArticleOperationCompleted
            End If
            ' The method name string must match the synchronous method exactly. The base class
            ' uses it to find the SOAP attributes, and a mismatch breaks the call at run time.
            Me.InvokeAsync("mSaveFdorRelationArticle", New Object() {iRequest}, Me.mSaveFdorRelationArticleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion args into this operation's typed args and raises its
        ''' event.
        ''' </summary>
        Private Sub OnmSaveFdorRelationArticleOperationCompleted(ByVal arg As Object)
            ' Skips building the args object when the event has no subscribers, checked through
            ' the backing field that Visual Basic creates for the event.
            If (Not (Me.mSaveFdorRelationArticleCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are. Whether a
                ' response exists depends on Error being Nothing and Cancelled being False.
                RaiseEvent mSaveFdorRelationArticleCompleted(Me, New mSaveFdorRelationArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveSlinChain", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveSlinChain(ByVal iRequest As SaveSlinChain_Request) As SaveSlinChain_Response
            ' Blocking call with the same header and wrapping rules as the other synchronous
            ' operations. The request object is sent as the single wrapped parameter, and a fault
            ' surfaces as a thrown SoapException.
            Dim results() As Object = Me.Invoke("mSaveSlinChain", New Object() {iRequest})
            ' Takes the deserialized response from element zero. A Nothing reference passes
            ' through the cast unchanged.
            Return CType(results(0),SaveSlinChain_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveSlinChain(ByVal iRequest As SaveSlinChain_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the call without blocking. The callback and asyncState are stored in the
            ' returned IAsyncResult for the matching End call.
            Return Me.BeginInvoke("mSaveSlinChain", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveSlinChain(ByVal asyncResult As System.IAsyncResult) As SaveSlinChain_Response
            ' Waits for the call if it is still running, then returns its results or rethrows its
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts element zero to the operation's response type. The cast throws if the type
            ' differs.
            Return CType(results(0),SaveSlinChain_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveSlinChainAsync(ByVal iRequest As SaveSlinChain_Request)
            ' Shorthand for the two-argument overload with a Nothing user state.
            Me.mSaveSlinChainAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveSlinChainAsync(ByVal iRequest As SaveSlinChain_Request, ByVal userState As Object)
            ' Creates the completion delegate once per proxy instance. The field is shared by
            ' every later call of this operation on the instance.
            If (Me.mSaveSlinChainOperationCompleted Is Nothing) Then
                Me.mSaveSlinChainOperationCompleted = AddressOf Me.OnmSaveSlinChainOperationCompleted
            End If
            ' Queues the request and returns. Completion is routed to
            ' OnmSaveSlinChainOperationCompleted on the captured synchronization context.
            Me.InvokeAsync("mSaveSlinChain", New Object() {iRequest}, Me.mSaveSlinChainOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises mSaveSlinChainCompleted with typed args once the asynchronous call has ended,
        ''' whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnmSaveSlinChainOperationCompleted(ByVal arg As Object)
            ' A check on the event's backing delegate, so that nothing is allocated when no
            ' handler is attached.
            If (Not (Me.mSaveSlinChainCompletedEvent) Is Nothing) Then
                ' The argument is always the base class's InvokeCompletedEventArgs on this path.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must check Error and Cancelled first. Only when both show success does
                ' the args object hold a response.
                RaiseEvent mSaveSlinChainCompleted(Me, New mSaveSlinChainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows the base method so that callers of this class reach it as a public member.
            ' The user state is passed straight through, so it cancels only the pending
            ' event-based call started with that same userState object. Begin/End and synchronous
            ' calls are not affected.
            MyBase.CancelAsync(userState)
        End Sub
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice", IsNullable:=false),  _
     System.SerializableAttribute()>  _
    Public Class Session
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Sent as a child element of the header. When it is Nothing, XmlSerializer leaves the
        ''' element out.
        ''' </summary>
        Private pSessionIdField As String
        
        ''' <summary>
        ''' The matching property is marked IsNullable, so Nothing goes out as an element flagged
        ''' nil rather than being dropped.
        ''' </summary>
        Private pSessionSerialnoField As Integer?
        
        ''' <summary>
        ''' Holds any attributes on the header element that the class has no property for. They are
        ''' filled on deserialization and written back on serialization.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property pSessionId() As String
            Get
                ' Plain field access with no checks. Any string, including Nothing, is accepted.
                Return Me.pSessionIdField
            End Get
            Set
                Me.pSessionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSessionSerialno() As Integer?
            Get
                ' Returns Nothing when no serial number was set or when the incoming header
                ' carried a nil element.
                Return Me.pSessionSerialnoField
            End Get
            Set
                Me.pSessionSerialnoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                ' Returns Nothing unless unknown attributes were present on the received header or
                ' were assigned by the caller.
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetStadRelationWeeksheetPartAnimalLoss_Response_RelationWeeksheetPartAnimalLoss
        
        ''' <summary>
        ''' A non-nullable Integer, so it is always written. An unset value goes out as 0.
        ''' </summary>
        Private pRelationWeeksheetPartAnimalMovementIdField As Integer
        
        ''' <summary>
        ''' Nothing leaves this element out of the XML, while an empty string writes an empty
        ''' element.
        ''' </summary>
        Private pRelationIDField As String
        
        Private pAnimalIDField As String
        
        Private pAnimalRemarkIdField As String
        
        ''' <summary>
        ''' A non-nullable Date is always serialized. If it is never set, it carries Date.MinValue
        ''' rather than being omitted.
        ''' </summary>
        Private pMovementDateField As Date
        
        Private pRemarkField As String
        
        ''' <summary>
        ''' Like pMovementDate, this is written even when unset, with Date.MinValue as its value.
        ''' </summary>
        Private pSyncDateTimeField As Date
        
        ''' <summary>
        ''' Typed with the nested sync-action type declared for this response, so its XML form
        ''' follows that type's serialization rules.
        ''' </summary>
        Private pSyncActionField As GetStadRelationWeeksheetPartAnimalLoss_Response_ESyncAction
        
        '''<remarks/>
        Public Property pRelationWeeksheetPartAnimalMovementId() As Integer
            Get
                ' Simple getter. A value missing from the incoming XML reads back as 0.
                Return Me.pRelationWeeksheetPartAnimalMovementIdField
            End Get
            Set
                Me.pRelationWeeksheetPartAnimalMovementIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRelationID() As String
            Get
                Return Me.pRelationIDField
            End Get
            Set
                Me.pRelationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalID() As String
            Get
                Return Me.pAnimalIDField
            End Get
            Set
                Me.pAnimalIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalRemarkId() As String
            Get
                Return Me.pAnimalRemarkIdField
            End Get
            Set
                Me.pAnimalRemarkIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pMovementDate() As Date
            Get
                ' Reads back Date.MinValue when the incoming element was absent, so callers cannot
                ' tell a missing date from that value.
                Return Me.pMovementDateField
            End Get
            Set
                Me.pMovementDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRemark() As String
            Get
                Return Me.pRemarkField
            End Get
            Set
                Me.pRemarkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSyncDateTime() As Date
            Get
                Return Me.pSyncDateTimeField
            End Get
            Set
                Me.pSyncDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSyncAction() As GetStadRelationWeeksheetPartAnimalLoss_Response_ESyncAction
            Get
                ' Returns whatever was deserialized or assigned, with no validation.
                Return Me.pSyncActionField
            End Get
            Set
                Me.pSyncActionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetSlinInvoiceState_Response_SlinInvoiceState
        
        ''' <summary>
        ''' Always serialized, since it is a non-nullable Integer. It defaults to 0.
        ''' </summary>
        Private pSlinInvoiceStateIdField As Integer
        
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pSlinInvoiceStateId() As Integer
            Get
                ' Returns 0 when the element was missing from the response.
                Return Me.pSlinInvoiceStateIdField
            End Get
            Set
                Me.pSlinInvoiceStateIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                ' Nothing when the element was absent from the received XML.
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetSlhsOrder_Response_SlhsProduct
        
        ''' <summary>
        ''' A nested object serialized as a child element holding pHost and pClient. When it is
        ''' Nothing, the element is left out entirely.
        ''' </summary>
        Private pBaseArticleIdField As General_Identifier
        
        ''' <summary>
        ''' Nullable with IsNullable on its property, so an unknown quantity travels as a nil
        ''' element instead of 0.
        ''' </summary>
        Private pSlhsProductQuantityField As Decimal?
        
        ''' <summary>
        ''' Same nil handling as the quantity. Nothing and 0 are distinct values on the wire.
        ''' </summary>
        Private pSlhsProductWeightField As Decimal?
        
        '''<remarks/>
        Public Property pBaseArticleId() As General_Identifier
            Get
                ' Callers must check for Nothing before reading pHost or pClient through this
                ' property.
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsProductQuantity() As Decimal?
            Get
                ' HasValue is False when the service sent a nil element for this value.
                Return Me.pSlhsProductQuantityField
            End Get
            Set
                Me.pSlhsProductQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsProductWeight() As Decimal?
            Get
                Return Me.pSlhsProductWeightField
            End Get
            Set
                Me.pSlhsProductWeightField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class General_Identifier
        
        ''' <summary>
        ''' Together with pClient this forms the identifier. Either half may be Nothing
        ''' independently, and each is then written as a nil element.
        ''' </summary>
        Private pHostField As Integer?
        
        ''' <summary>
        ''' Kept separate from pHost, so that, for example, a Host of 12 with a Nothing Client is a
        ''' valid state. The class enforces no relation between the two halves.
        ''' </summary>
        Private pClientField As Integer?
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pHost() As Integer?
            Get
                ' Reads back Nothing when the incoming element was marked nil.
                Return Me.pHostField
            End Get
            Set
                Me.pHostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pClient() As Integer?
            Get
                ' Nullable like pHost. Callers comparing identifiers must decide for themselves
                ' how Nothing in either half compares.
                Return Me.pClientField
            End Get
            Set
                Me.pClientField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetSlhsOrder_Response_SlhsOrderLine
        
        ''' <summary>
        ''' The line's article key. When it is Nothing, the element is omitted rather than written
        ''' as nil, because the property carries no IsNullable attribute.
        ''' </summary>
        Private pBaseArticleIdField As General_Identifier
        
        ''' <summary>
        ''' The numeric part of the line quantity. Its unit is kept separately in
        ''' pSlhsOrderLineQuantityUnitCode, and the class does not check that the two are set
        ''' together.
        ''' </summary>
        Private pSlhsOrderLineQuantityValueField As Decimal?
        
        Private pSlhsOrderLineQuantityUnitCodeField As String
        
        ''' <summary>
        ''' Price value, paired with pSlhsOrderLinePriceUnitCode in the same way as quantity and its
        ''' unit. Nothing is written as nil.
        ''' </summary>
        Private pSlhsOrderLinePriceValueField As Decimal?
        
        Private pSlhsOrderLinePriceUnitCodeField As String
        
        Private pSlhsOrderLineRemarkInternField As String
        
        Private pSlhsOrderLineRemarkExternField As String
        
        ''' <summary>
        ''' These three nullable decimals repeat, at line level, the quantity and weight figures
        ''' that each product in pSlhsProducts carries too. No code here keeps the two levels
        ''' consistent.
        ''' </summary>
        Private pSlhsProductPackagingField As Decimal?
        
        Private pSlhsProductQuantityField As Decimal?
        
        Private pSlhsProductWeightField As Decimal?
        
        Private pSlhsProductBatchNumberField As String
        
        Private pSlhsProductSlaughterEGNumberField As String
        
        Private pSlhsProductCuttingEGNumberField As String
        
        Private pBaseAnimalTagCountryCodeField As String
        
        Private pBaseAnimalTagFullField As String
        
        ''' <summary>
        ''' A nullable Date marked IsNullable, so an unknown birth date goes out as nil instead of
        ''' Date.MinValue. This differs from the non-nullable dates elsewhere in the file.
        ''' </summary>
        Private pBaseAnimalDateBirthField As Date?
        
        ''' <summary>
        ''' Serialized as a wrapper element with one child per product. When it is Nothing, the
        ''' wrapper is left out, and on receipt an empty wrapper gives an empty array.
        ''' </summary>
        Private pSlhsProductsField() As GetSlhsOrder_Response_SlhsProduct
        
        '''<remarks/>
        Public Property pBaseArticleId() As General_Identifier
            Get
                ' Returns the shared identifier object itself, so changes made through it show up
                ' in this line.
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsOrderLineQuantityValue() As Decimal?
            Get
                ' HasValue is False when the quantity element was nil.
                Return Me.pSlhsOrderLineQuantityValueField
            End Get
            Set
                Me.pSlhsOrderLineQuantityValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderLineQuantityUnitCode() As String
            Get
                Return Me.pSlhsOrderLineQuantityUnitCodeField
            End Get
            Set
                Me.pSlhsOrderLineQuantityUnitCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsOrderLinePriceValue() As Decimal?
            Get
                Return Me.pSlhsOrderLinePriceValueField
            End Get
            Set
                Me.pSlhsOrderLinePriceValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderLinePriceUnitCode() As String
            Get
                Return Me.pSlhsOrderLinePriceUnitCodeField
            End Get
            Set
                Me.pSlhsOrderLinePriceUnitCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderLineRemarkIntern() As String
            Get
                Return Me.pSlhsOrderLineRemarkInternField
            End Get
            Set
                Me.pSlhsOrderLineRemarkInternField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderLineRemarkExtern() As String
            Get
                Return Me.pSlhsOrderLineRemarkExternField
            End Get
            Set
                Me.pSlhsOrderLineRemarkExternField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsProductPackaging() As Decimal?
            Get
                Return Me.pSlhsProductPackagingField
            End Get
            Set
                Me.pSlhsProductPackagingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsProductQuantity() As Decimal?
            Get
                Return Me.pSlhsProductQuantityField
            End Get
            Set
                Me.pSlhsProductQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsProductWeight() As Decimal?
            Get
                Return Me.pSlhsProductWeightField
            End Get
            Set
                Me.pSlhsProductWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsProductBatchNumber() As String
            Get
                Return Me.pSlhsProductBatchNumberField
            End Get
            Set
                Me.pSlhsProductBatchNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsProductSlaughterEGNumber() As String
            Get
                Return Me.pSlhsProductSlaughterEGNumberField
            End Get
            Set
                Me.pSlhsProductSlaughterEGNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsProductCuttingEGNumber() As String
            Get
                Return Me.pSlhsProductCuttingEGNumberField
            End Get
            Set
                Me.pSlhsProductCuttingEGNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseAnimalTagCountryCode() As String
            Get
                Return Me.pBaseAnimalTagCountryCodeField
            End Get
            Set
                Me.pBaseAnimalTagCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseAnimalTagFull() As String
            Get
                Return Me.pBaseAnimalTagFullField
            End Get
            Set
                Me.pBaseAnimalTagFullField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalDateBirth() As Date?
            Get
                ' Returns Nothing for a nil element, rather than a default date.
                Return Me.pBaseAnimalDateBirthField
            End Get
            Set
                Me.pBaseAnimalDateBirthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsProducts() As GetSlhsOrder_Response_SlhsProduct()
            Get
                ' Returns the array reference as it is held. Elements changed through it change
                ' this line's products.
                Return Me.pSlhsProductsField
            End Get
            Set
                Me.pSlhsProductsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetSlhsOrder_Response_SlhsOrder
        
        ''' <summary>
        ''' Two-part key for the relation. If it is Nothing, the element is omitted.
        ''' </summary>
        Private pBaseRelationIdField As General_Identifier
        
        ''' <summary>
        ''' A non-nullable Integer, always written. An order that was never numbered goes out as 0.
        ''' </summary>
        Private pBaseOrderNumberField As Integer
        
        ''' <summary>
        ''' Always written. It defaults to Date.MinValue when unset, unlike the nullable birth date
        ''' on order lines.
        ''' </summary>
        Private pBaseOrderDateField As Date
        
        ''' <summary>
        ''' Another General_Identifier, independent of pBaseRelationId. Setting one does not touch
        ''' the other.
        ''' </summary>
        Private pBaseDeliveryMomentIdField As General_Identifier
        
        ''' <summary>
        ''' Non-nullable, so it is always present on the wire, as Date.MinValue if never assigned.
        ''' </summary>
        Private pSlhsOrderDeliveryDateField As Date
        
        Private pSlhsOrderRemarkField As String
        
        ''' <summary>
        ''' The order's lines. Each line holds its own products array, giving a three-level tree of
        ''' order, lines and products.
        ''' </summary>
        Private pSlhsOrderLinesField() As GetSlhsOrder_Response_SlhsOrderLine
        
        '''<remarks/>
        Public Property pBaseRelationId() As General_Identifier
            Get
                ' Returns the key object directly without copying it.
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseOrderNumber() As Integer
            Get
                ' Reads 0 when the response omitted the number.
                Return Me.pBaseOrderNumberField
            End Get
            Set
                Me.pBaseOrderNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseOrderDate() As Date
            Get
                Return Me.pBaseOrderDateField
            End Get
            Set
                Me.pBaseOrderDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseDeliveryMomentId() As General_Identifier
            Get
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set
                Me.pBaseDeliveryMomentIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderDeliveryDate() As Date
            Get
                Return Me.pSlhsOrderDeliveryDateField
            End Get
            Set
                Me.pSlhsOrderDeliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderRemark() As String
            Get
                Return Me.pSlhsOrderRemarkField
            End Get
            Set
                Me.pSlhsOrderRemarkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlhsOrderLines() As GetSlhsOrder_Response_SlhsOrderLine()
            Get
                ' Nothing when the lines element was absent, and an empty array when it was
                ' present with no children.
                Return Me.pSlhsOrderLinesField
            End Get
            Set
                Me.pSlhsOrderLinesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetExchTreatment_Response_Treatment
        
        ''' <summary>
        ''' Property names in this class start with a capital letter, so XmlSerializer uses those
        ''' capitalized names as the element names instead of the lowercase field names.
        ''' </summary>
        Private relationTypeField As String
        
        Private relationNumberField As String
        
        Private treatmentIdField As String
        
        Private relationHerdCodeField As String
        
        Private relationHerdDescriptionField As String
        
        Private animalTagCountryField As String
        
        Private animalTagNumberField As String
        
        ''' <summary>
        ''' Nullable Boolean marked IsNullable, so three states can travel: True, False, and nil for
        ''' unknown.
        ''' </summary>
        Private relationHerdTreatmentField As Boolean?
        
        Private treatmentGroupCodeField As String
        
        Private treatmentGroupDescriptionField As String
        
        Private diagnosisCodeField As String
        
        Private diagnosisDescriptionField As String
        
        Private medicineCodeField As String
        
        Private medicineDescriptionField As String
        
        Private medicineRegistrationCodeField As String
        
        ''' <summary>
        ''' A plain Boolean with no nil state. A missing element deserializes as False, which cannot
        ''' be told apart from an explicit False.
        ''' </summary>
        Private medicineAntibioticsField As Boolean
        
        ''' <summary>
        ''' Short? holds whole numbers from -32768 to 32767. An incoming value outside that range
        ''' cannot be stored and fails deserialization.
        ''' </summary>
        Private medicineTreatmentDaysField As Short?
        
        ''' <summary>
        ''' Always written, and Date.MinValue if never set.
        ''' </summary>
        Private treatmentDateTimeField As Date
        
        ''' <summary>
        ''' A non-nullable Decimal, so an absent dosage reads as 0 instead of Nothing, unlike the
        ''' nullable decimals on order lines.
        ''' </summary>
        Private dosageQuantityField As Decimal
        
        Private dosageUnitField As String
        
        ''' <summary>
        ''' Nullable Short. Nil means no interval was sent, which is distinct from 0.
        ''' </summary>
        Private dosageIntervalField As Short?
        
        ''' <summary>
        ''' A non-nullable Short, always written, with 0 as its default. The similar TreatmentNumber
        ''' next to it is nullable.
        ''' </summary>
        Private treatmentAmountField As Short
        
        Private treatmentNumberField As Short?
        
        ''' <summary>
        ''' Nil when not supplied. Within the Short range, so at most 32767.
        ''' </summary>
        Private waitTimeDaysField As Short?
        
        ''' <summary>
        ''' These two counts are both nullable and independent. The class does not check that the
        ''' selection count fits within AmountOfAnimals.
        ''' </summary>
        Private amountOfAnimalsField As Short?
        
        Private amountOfAnimalsSelectionField As Short?
        
        Private recordNumberField As String
        
        ''' <summary>
        ''' Plain Boolean. Deleted rows are carried as data with this flag set rather than being
        ''' filtered out here.
        ''' </summary>
        Private recordDeletedField As Boolean
        
        ''' <summary>
        ''' Non-nullable Date, so it defaults to Date.MinValue if the element is missing.
        ''' </summary>
        Private recordCreateDateTimeField As Date
        
        '''<remarks/>
        Public Property RelationType() As String
            Get
                ' Simple getter. It reads Nothing when the element was absent.
                Return Me.relationTypeField
            End Get
            Set
                Me.relationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RelationNumber() As String
            Get
                Return Me.relationNumberField
            End Get
            Set
                Me.relationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TreatmentId() As String
            Get
                Return Me.treatmentIdField
            End Get
            Set
                Me.treatmentIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RelationHerdCode() As String
            Get
                Return Me.relationHerdCodeField
            End Get
            Set
                Me.relationHerdCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RelationHerdDescription() As String
            Get
                Return Me.relationHerdDescriptionField
            End Get
            Set
                Me.relationHerdDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AnimalTagCountry() As String
            Get
                Return Me.animalTagCountryField
            End Get
            Set
                Me.animalTagCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AnimalTagNumber() As String
            Get
                Return Me.animalTagNumberField
            End Get
            Set
                Me.animalTagNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationHerdTreatment() As Boolean?
            Get
                ' Returns Nothing for nil, so callers must handle three states, not two.
                Return Me.relationHerdTreatmentField
            End Get
            Set
                Me.relationHerdTreatmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TreatmentGroupCode() As String
            Get
                Return Me.treatmentGroupCodeField
            End Get
            Set
                Me.treatmentGroupCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TreatmentGroupDescription() As String
            Get
                Return Me.treatmentGroupDescriptionField
            End Get
            Set
                Me.treatmentGroupDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiagnosisCode() As String
            Get
                Return Me.diagnosisCodeField
            End Get
            Set
                Me.diagnosisCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiagnosisDescription() As String
            Get
                Return Me.diagnosisDescriptionField
            End Get
            Set
                Me.diagnosisDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MedicineCode() As String
            Get
                Return Me.medicineCodeField
            End Get
            Set
                Me.medicineCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MedicineDescription() As String
            Get
                Return Me.medicineDescriptionField
            End Get
            Set
                Me.medicineDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MedicineRegistrationCode() As String
            Get
                Return Me.medicineRegistrationCodeField
            End Get
            Set
                Me.medicineRegistrationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MedicineAntibiotics() As Boolean
            Get
                ' Reads False both when the service sent false and when the element was missing.
                Return Me.medicineAntibioticsField
            End Get
            Set
                Me.medicineAntibioticsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineTreatmentDays() As Short?
            Get
                ' HasValue is False for a nil element.
                Return Me.medicineTreatmentDaysField
            End Get
            Set
                Me.medicineTreatmentDaysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TreatmentDateTime() As Date
            Get
                Return Me.treatmentDateTimeField
            End Get
            Set
                Me.treatmentDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DosageQuantity() As Decimal
            Get
                ' Reads 0 when the element was missing.
                Return Me.dosageQuantityField
            End Get
            Set
                Me.dosageQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DosageUnit() As String
            Get
                Return Me.dosageUnitField
            End Get
            Set
                Me.dosageUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DosageInterval() As Short?
            Get
                Return Me.dosageIntervalField
            End Get
            Set
                Me.dosageIntervalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TreatmentAmount() As Short
            Get
                ' Reads 0 when no value was sent, since the field cannot hold Nothing.
                Return Me.treatmentAmountField
            End Get
            Set
                Me.treatmentAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TreatmentNumber() As Short?
            Get
                Return Me.treatmentNumberField
            End Get
            Set
                Me.treatmentNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WaitTimeDays() As Short?
            Get
                Return Me.waitTimeDaysField
            End Get
            Set
                Me.waitTimeDaysField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AmountOfAnimals() As Short?
            Get
                Return Me.amountOfAnimalsField
            End Get
            Set
                Me.amountOfAnimalsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AmountOfAnimalsSelection() As Short?
            Get
                Return Me.amountOfAnimalsSelectionField
            End Get
            Set
                Me.amountOfAnimalsSelectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecordNumber() As String
            Get
                Return Me.recordNumberField
            End Get
            Set
                Me.recordNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecordDeleted() As Boolean
            Get
                ' False when the flag was absent or false on the wire.
                Return Me.recordDeletedField
            End Get
            Set
                Me.recordDeletedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecordCreateDateTime() As Date
            Get
                Return Me.recordCreateDateTimeField
            End Get
            Set
                Me.recordCreateDateTimeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetExchRelationTemplate_Response_ExchRelationTemplate
        
        ''' <summary>
        ''' Always serialized, and 0 if unset.
        ''' </summary>
        Private pExchRelationTemplateIdField As Integer
        
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pExchRelationTemplateId() As Integer
            Get
                ' Returns 0 when the response left this id out.
                Return Me.pExchRelationTemplateIdField
            End Get
            Set
                Me.pExchRelationTemplateIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetExchRelationStamp_Response_ExchRelationStamp
        
        ''' <summary>
        ''' Non-nullable Integer, written even when unset, as 0.
        ''' </summary>
        Private pExchRelationStampIdField As Integer
        
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pExchRelationStampId() As Integer
            Get
                ' Reads 0 when the element was absent.
                Return Me.pExchRelationStampIdField
            End Get
            Set
                Me.pExchRelationStampIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.SerializableAttribute()>  _
    Public Class GetExchMessageType_Response_ExchMessageType
        
        ''' <summary>
        ''' Like the other id fields, it is always present on the wire, with 0 as its default.
        ''' </summary>
        Private pExchMessageTypeIdField As Integer
        
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pExchMessageTypeId() As Integer
            Get
                ' Plain getter. It returns 0 when the element was missing.
                Return Me.pExchMessageTypeIdField
            End Get
            Set
                Me.pExchMessageTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                ' Nothing when the description element was absent from the received XML.
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
    End Class
    
End Namespace
