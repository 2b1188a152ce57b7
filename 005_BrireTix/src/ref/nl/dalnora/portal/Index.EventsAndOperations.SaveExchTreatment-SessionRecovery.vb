' Client-side SOAP proxy methods that send a typed request object to a remote web service and hand
' back the typed response, with one group of methods per remote operation. Each operation can be
' called in up to three ways. The first is a blocking call through the base class Invoke. The
' second is a Begin/End pair wrapping BeginInvoke and EndInvoke. The third is an event-based Async
' pair whose completion flows through a private handler that raises the matching Completed event.
' The Async path relies on one callback field per operation, created on first use and reused by
' later calls on the same instance. The save, update and execute operations attach the
' SessionValue member as a SOAP header, while session open, close and recovery are sent without
' it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event mSaveExchTreatmentCompleted As mSaveExchTreatmentCompletedEventHandler
        
        '''<remarks/>
        Public Event mSaveFdorArticleProductionTypeCompleted As mSaveFdorArticleProductionTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event mSaveFdorDeliveryMomentCompleted As mSaveFdorDeliveryMomentCompletedEventHandler
        
        '''<remarks/>
        Public Event mSaveFdorRelationArticleCompleted As mSaveFdorRelationArticleCompletedEventHandler
        
        '''<remarks/>
        Public Event mSaveSlinChainCompleted As mSaveSlinChainCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveSlinInvoice", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveSlinInvoice(ByVal iRequest As SaveSlinInvoice_Request) As SaveSlinInvoice_Response
            ' Invoke serializes iRequest into the wrapped request element, posts it to the proxy's
            ' Url and blocks until the reply is deserialized. A SOAP fault from the service
            ' surfaces here as a thrown SoapException rather than as a returned value.
            Dim results() As Object = Me.Invoke("mSaveSlinInvoice", New Object() {iRequest})
            ' With the wrapped parameter style and no ByRef parameters, the returned array holds
            ' just the return value. A one-element array therefore yields the response at index 0.
            Return CType(results(0),SaveSlinInvoice_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveSlinInvoice(ByVal iRequest As SaveSlinInvoice_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately with an IAsyncResult. The request is serialized and sent on the
            ' base class's own schedule, and the optional callback runs once the reply or an error
            ' has arrived.
            Return Me.BeginInvoke("mSaveSlinInvoice", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveSlinInvoice(ByVal asyncResult As System.IAsyncResult) As SaveSlinInvoice_Response
            ' EndInvoke waits if the call has not finished yet and rethrows any fault or transport
            ' error raised while it ran. Errors from the Begin path therefore appear here, not in
            ' BeginmSaveSlinInvoice.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveSlinInvoice_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveSlinInvoiceAsync(ByVal iRequest As SaveSlinInvoice_Request)
            ' Passing Nothing as userState means a Completed handler cannot tell apart two
            ' outstanding calls of this operation by their state object.
            Me.mSaveSlinInvoiceAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveSlinInvoiceAsync(ByVal iRequest As SaveSlinInvoice_Request, ByVal userState As Object)
            ' The delegate is built lazily and then kept, so repeated async calls reuse one
            ' callback instead of allocating a new one each time.
            If (Me.mSaveSlinInvoiceOperationCompleted Is Nothing) Then
                Me.mSaveSlinInvoiceOperationCompleted = AddressOf Me.OnmSaveSlinInvoiceOperationCompleted
            End If
            ' InvokeAsync returns at once. The cached callback later receives an
            ' InvokeCompletedEventArgs through the synchronization context that was current when
            ' this call was made, so on a UI thread the Completed event is raised back on that
            ' thread.
            Me.InvokeAsync("mSaveSlinInvoice", New Object() {iRequest}, Me.mSaveSlinInvoiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class callback to the typed event. The Object it receives carries the
        ''' outcome of the remote call, and its four parts are repackaged into the
        ''' operation-specific event args.
        ''' </summary>
        Private Sub OnmSaveSlinInvoiceOperationCompleted(ByVal arg As Object)
            ' mSaveSlinInvoiceCompletedEvent is the hidden delegate field Visual Basic generates
            ' behind the event. It is Nothing while no handler is attached, in which case the
            ' outcome is dropped without building any event args.
            If (Not (Me.mSaveSlinInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged. A failed or cancelled
                ' call therefore reaches the handler as data instead of throwing at this point.
                RaiseEvent mSaveSlinInvoiceCompleted(Me, New mSaveSlinInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveSlinPaymethod", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveSlinPaymethod(ByVal iRequest As SaveSlinPaymethod_Request) As SaveSlinPayMethod_Response
            ' Besides the wrapped request, the message carries the SessionValue header, as named
            ' by the attribute above this method.
            Dim results() As Object = Me.Invoke("mSaveSlinPaymethod", New Object() {iRequest})
            ' The response type is spelled with a capital M while the method and request use a
            ' lowercase m. Visual Basic resolves identifiers without regard to case, so the cast
            ' target is unaffected.
            Return CType(results(0),SaveSlinPayMethod_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveSlinPaymethod(ByVal iRequest As SaveSlinPaymethod_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asyncState object handed in here comes back as the AsyncState of the returned
            ' IAsyncResult. That lets an AsyncCallback recover its own context without the event
            ' plumbing below.
            Return Me.BeginInvoke("mSaveSlinPaymethod", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveSlinPaymethod(ByVal asyncResult As System.IAsyncResult) As SaveSlinPayMethod_Response
            ' Called from inside the AsyncCallback given to BeginmSaveSlinPaymethod, this does not
            ' block, because the call has already completed by the time that callback runs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveSlinPayMethod_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveSlinPaymethodAsync(ByVal iRequest As SaveSlinPaymethod_Request)
            ' Convenience overload for callers that need no state object.
            Me.mSaveSlinPaymethodAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveSlinPaymethodAsync(ByVal iRequest As SaveSlinPaymethod_Request, ByVal userState As Object)
            ' Both Async overloads of this operation funnel into this one. This check is therefore
            ' the only place the mSaveSlinPaymethod callback gets created.
            If (Me.mSaveSlinPaymethodOperationCompleted Is Nothing) Then
                Me.mSaveSlinPaymethodOperationCompleted = AddressOf Me.OnmSaveSlinPaymethodOperationCompleted
            End If
            ' The string literal ties this call to the SOAP attributes on mSaveSlinPaymethod,
            ' because the base class looks the method description up by that name. Renaming the
            ' public method without updating every such literal would break the call at run time.
            Me.InvokeAsync("mSaveSlinPaymethod", New Object() {iRequest}, Me.mSaveSlinPaymethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnmSaveSlinPaymethodOperationCompleted(ByVal arg As Object)
            ' Because subscribers are checked first, an async call nobody listens to completes
            ' silently, even if it failed.
            If (Not (Me.mSaveSlinPaymethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new event args object is built per completion, so handlers never share one
                ' instance between calls.
                RaiseEvent mSaveSlinPaymethodCompleted(Me, New mSaveSlinPaymethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveSlhsProduct", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveSlhsProduct(ByVal iRequest As SaveSlhsProduct_Request) As SaveSlhsProduct_Response
            ' The SessionValue header is read from this proxy instance when the message is
            ' serialized. Whatever value the member holds at that moment is what the service
            ' receives.
            Dim results() As Object = Me.Invoke("mSaveSlhsProduct", New Object() {iRequest})
            ' If the reply carries a SOAP fault, control never reaches this line, because Invoke
            ' has already thrown.
            Return CType(results(0),SaveSlhsProduct_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveSlhsProduct(ByVal iRequest As SaveSlhsProduct_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name as the blocking call. Both paths therefore share the
            ' attribute-driven message layout and the SessionValue header.
            Return Me.BeginInvoke("mSaveSlhsProduct", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveSlhsProduct(ByVal asyncResult As System.IAsyncResult) As SaveSlhsProduct_Response
            ' An IAsyncResult from a different Begin method must not be passed here, because the
            ' results array it yields would not hold a SaveSlhsProduct_Response for the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveSlhsProduct_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveSlhsProductAsync(ByVal iRequest As SaveSlhsProduct_Request)
            ' Delegates to the two-argument overload, so the lazy callback setup lives in one
            ' place.
            Me.mSaveSlhsProductAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveSlhsProductAsync(ByVal iRequest As SaveSlhsProduct_Request, ByVal userState As Object)
            ' Once assigned, the field stays set for the life of the instance. Later calls skip
            ' straight to InvokeAsync.
            If (Me.mSaveSlhsProductOperationCompleted Is Nothing) Then
                Me.mSaveSlhsProductOperationCompleted = AddressOf Me.OnmSaveSlhsProductOperationCompleted
            End If
            ' Several calls may be outstanding at once on this instance. The userState they were
            ' given is what distinguishes their completions in the Completed event.
            Me.InvokeAsync("mSaveSlhsProduct", New Object() {iRequest}, Me.mSaveSlhsProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed mSaveSlhsProductAsync call, whether the call succeeded, faulted
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnmSaveSlhsProductOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing field directly, which is how Visual Basic code
            ' inside the declaring class tests for attached handlers.
            If (Not (Me.mSaveSlhsProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the same Object array that the blocking path indexes at 0.
                ' Here it is handed over whole to the event args.
                RaiseEvent mSaveSlhsProductCompleted(Me, New mSaveSlhsProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveStadRelationArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveStadRelationArticle(ByVal iRequest As SaveStadRelationArticle_Request) As SaveStadRelationArticle_Response
            ' Sent with the SessionValue header like the other save operations, through the shared
            ' Invoke pipeline of the base class.
            Dim results() As Object = Me.Invoke("mSaveStadRelationArticle", New Object() {iRequest})
            Return CType(results(0),SaveStadRelationArticle_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveStadRelationArticle(ByVal iRequest As SaveStadRelationArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke may throw synchronously, for example when the request cannot be
            ' serialized, before any IAsyncResult is returned.
            Return Me.BeginInvoke("mSaveStadRelationArticle", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveStadRelationArticle(ByVal asyncResult As System.IAsyncResult) As SaveStadRelationArticle_Response
            ' The cast succeeds only because the service's reply element is mapped to
            ' SaveStadRelationArticle_Response by the literal, wrapped attributes on
            ' mSaveStadRelationArticle.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveStadRelationArticle_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveStadRelationArticleAsync(ByVal iRequest As SaveStadRelationArticle_Request)
            Me.mSaveStadRelationArticleAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveStadRelationArticleAsync(ByVal iRequest As SaveStadRelationArticle_Request, ByVal userState As Object)
            ' Separate callback fields per operation keep each completion routed to its own
            ' handler and its own typed event.
            If (Me.mSaveStadRelationArticleOperationCompleted Is Nothing) Then
                Me.mSaveStadRelationArticleOperationCompleted = AddressOf Me.OnmSaveStadRelationArticleOperationCompleted
            End If
            ' Like the blocking form, this request carries the SessionValue header, since
            ' InvokeAsync follows the attributes of mSaveStadRelationArticle.
            Me.InvokeAsync("mSaveStadRelationArticle", New Object() {iRequest}, Me.mSaveStadRelationArticleOperationCompleted, userState)
        End Sub
        
        Private Sub OnmSaveStadRelationArticleOperationCompleted(ByVal arg As Object)
            ' Without this guard, a completion with no subscribers would still allocate event args
            ' only to discard them.
            If (Not (Me.mSaveStadRelationArticleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to the two-argument Async overload, or Nothing
                ' when the one-argument overload was used.
                RaiseEvent mSaveStadRelationArticleCompleted(Me, New mSaveStadRelationArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveStadSchedule", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveStadSchedule(ByVal iRequest As SaveStadSchedule_Request) As SaveStadSchedule_Response
            ' Same blocking exchange as the other save operations, with the SessionValue header
            ' attached for mSaveStadSchedule.
            Dim results() As Object = Me.Invoke("mSaveStadSchedule", New Object() {iRequest})
            Return CType(results(0),SaveStadSchedule_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSaveStadSchedule(ByVal iRequest As SaveStadSchedule_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback may run on a thread-pool thread rather than the caller's thread, unlike
            ' the event-based Async path.
            Return Me.BeginInvoke("mSaveStadSchedule", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSaveStadSchedule(ByVal asyncResult As System.IAsyncResult) As SaveStadSchedule_Response
            ' Ends the call begun by BeginmSaveStadSchedule and rethrows any error it produced
            ' before the cast is attempted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveStadSchedule_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSaveStadScheduleAsync(ByVal iRequest As SaveStadSchedule_Request)
            Me.mSaveStadScheduleAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSaveStadScheduleAsync(ByVal iRequest As SaveStadSchedule_Request, ByVal userState As Object)
            ' A race between two threads making the first call would at worst create two
            ' equivalent delegates. Either one routes to the same handler.
            If (Me.mSaveStadScheduleOperationCompleted Is Nothing) Then
                Me.mSaveStadScheduleOperationCompleted = AddressOf Me.OnmSaveStadScheduleOperationCompleted
            End If
            ' The response object reaches subscribers only through the Completed event, never as a
            ' return value of this Sub.
            Me.InvokeAsync("mSaveStadSchedule", New Object() {iRequest}, Me.mSaveStadScheduleOperationCompleted, userState)
        End Sub
        
        Private Sub OnmSaveStadScheduleOperationCompleted(ByVal arg As Object)
            ' Tests the mSaveStadScheduleCompleted backing field, so attaching a handler after the
            ' call started still works, provided it is attached before completion.
            If (Not (Me.mSaveStadScheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event args are constructed with the raw results, error, cancellation flag and
                ' state, in that order.
                RaiseEvent mSaveStadScheduleCompleted(Me, New mSaveStadScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mUpdateFdorOrderState", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mUpdateFdorOrderState(ByVal iRequest As UpdateFdorOrderState_Request) As UpdateFdorOrderState_Response
            ' Carries the SessionValue header, the same as the save operations, although this
            ' operation updates a state instead of saving a record.
            Dim results() As Object = Me.Invoke("mUpdateFdorOrderState", New Object() {iRequest})
            Return CType(results(0),UpdateFdorOrderState_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmUpdateFdorOrderState(ByVal iRequest As UpdateFdorOrderState_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The base class resolves the SOAP action and namespaces from the attributes on
            ' mUpdateFdorOrderState, which are matched through this name string.
            Return Me.BeginInvoke("mUpdateFdorOrderState", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmUpdateFdorOrderState(ByVal asyncResult As System.IAsyncResult) As UpdateFdorOrderState_Response
            ' The results array has the same layout as in the blocking call, so index 0 again
            ' holds the response.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),UpdateFdorOrderState_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mUpdateFdorOrderStateAsync(ByVal iRequest As UpdateFdorOrderState_Request)
            Me.mUpdateFdorOrderStateAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mUpdateFdorOrderStateAsync(ByVal iRequest As UpdateFdorOrderState_Request, ByVal userState As Object)
            ' Follows the same lazy setup, with its own field, so the order state completions
            ' never mix with other operations.
            If (Me.mUpdateFdorOrderStateOperationCompleted Is Nothing) Then
                Me.mUpdateFdorOrderStateOperationCompleted = AddressOf Me.OnmUpdateFdorOrderStateOperationCompleted
            End If
            ' The operation name here must stay identical to the one used by the blocking and
            ' Begin forms, or the three paths would diverge.
            Me.InvokeAsync("mUpdateFdorOrderState", New Object() {iRequest}, Me.mUpdateFdorOrderStateOperationCompleted, userState)
        End Sub
        
        Private Sub OnmUpdateFdorOrderStateOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when no code has subscribed to
            ' mUpdateFdorOrderStateCompleted.
            If (Not (Me.mUpdateFdorOrderStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mUpdateFdorOrderStateCompleted(Me, New mUpdateFdorOrderStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mExecuteMultiple", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mExecuteMultiple(ByVal iRequest As ExecuteMultiple_Request) As ExecuteMultiple_Response
            ' Handled by the proxy like any other single-argument wrapped call with the session
            ' header. Whatever the request holds is serialized as one element.
            Dim results() As Object = Me.Invoke("mExecuteMultiple", New Object() {iRequest})
            Return CType(results(0),ExecuteMultiple_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmExecuteMultiple(ByVal iRequest As ExecuteMultiple_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts mExecuteMultiple without blocking. The state object is returned untouched on
            ' the IAsyncResult.
            Return Me.BeginInvoke("mExecuteMultiple", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmExecuteMultiple(ByVal asyncResult As System.IAsyncResult) As ExecuteMultiple_Response
            ' Collects the outcome of the Begin call, throwing here if the service replied with a
            ' fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ExecuteMultiple_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mExecuteMultipleAsync(ByVal iRequest As ExecuteMultiple_Request)
            Me.mExecuteMultipleAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mExecuteMultipleAsync(ByVal iRequest As ExecuteMultiple_Request, ByVal userState As Object)
            ' Independent of the other operations' fields, so mixing async calls of different
            ' operations on one instance keeps their completions separate.
            If (Me.mExecuteMultipleOperationCompleted Is Nothing) Then
                Me.mExecuteMultipleOperationCompleted = AddressOf Me.OnmExecuteMultipleOperationCompleted
            End If
            ' Each call posts one request. Nothing here retries or splits the request object.
            Me.InvokeAsync("mExecuteMultiple", New Object() {iRequest}, Me.mExecuteMultipleOperationCompleted, userState)
        End Sub
        
        Private Sub OnmExecuteMultipleOperationCompleted(ByVal arg As Object)
            ' Completion for mExecuteMultiple is raised only when some handler is attached.
            If (Not (Me.mExecuteMultipleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mExecuteMultipleCompleted(Me, New mExecuteMultipleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSessionOpen", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSessionOpen(ByVal iRequest As SessionOpen_Request) As SessionOpen_Response
            ' No SoapHeader attribute is attached here, so the SessionValue member is not sent
            ' with this request, whatever it holds.
            Dim results() As Object = Me.Invoke("mSessionOpen", New Object() {iRequest})
            ' The response is only returned. Nothing in this method assigns SessionValue from it,
            ' so any such update is left to the caller.
            Return CType(results(0),SessionOpen_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSessionOpen(ByVal iRequest As SessionOpen_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous form of mSessionOpen also omits the SessionValue header, because it
            ' shares the attributes of the blocking method.
            Return Me.BeginInvoke("mSessionOpen", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSessionOpen(ByVal asyncResult As System.IAsyncResult) As SessionOpen_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionOpen_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSessionOpenAsync(ByVal iRequest As SessionOpen_Request)
            Me.mSessionOpenAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSessionOpenAsync(ByVal iRequest As SessionOpen_Request, ByVal userState As Object)
            ' Session opening has its own cached callback, like every other operation with an
            ' Async form here.
            If (Me.mSessionOpenOperationCompleted Is Nothing) Then
                Me.mSessionOpenOperationCompleted = AddressOf Me.OnmSessionOpenOperationCompleted
            End If
            Me.InvokeAsync("mSessionOpen", New Object() {iRequest}, Me.mSessionOpenOperationCompleted, userState)
        End Sub
        
        Private Sub OnmSessionOpenOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the outcome of an async session open, including any
            ' error, is discarded.
            If (Not (Me.mSessionOpenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSessionOpenCompleted(Me, New mSessionOpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSessionClose", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSessionClose(ByVal iRequest As SessionClose_Request) As SessionClose_Response
            ' Also sent without the SessionValue header, so only the contents of
            ' SessionClose_Request reach the service.
            Dim results() As Object = Me.Invoke("mSessionClose", New Object() {iRequest})
            Return CType(results(0),SessionClose_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmSessionClose(ByVal iRequest As SessionClose_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Like the blocking form, the Begin form of mSessionClose sends no session header.
            Return Me.BeginInvoke("mSessionClose", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmSessionClose(ByVal asyncResult As System.IAsyncResult) As SessionClose_Response
            ' Any fault the service raised while closing is rethrown here rather than in the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionClose_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mSessionCloseAsync(ByVal iRequest As SessionClose_Request)
            Me.mSessionCloseAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mSessionCloseAsync(ByVal iRequest As SessionClose_Request, ByVal userState As Object)
            ' Session closing keeps its own callback field, created once on first asynchronous
            ' use.
            If (Me.mSessionCloseOperationCompleted Is Nothing) Then
                Me.mSessionCloseOperationCompleted = AddressOf Me.OnmSessionCloseOperationCompleted
            End If
            Me.InvokeAsync("mSessionClose", New Object() {iRequest}, Me.mSessionCloseOperationCompleted, userState)
        End Sub
        
        Private Sub OnmSessionCloseOperationCompleted(ByVal arg As Object)
            ' Skips raising mSessionCloseCompleted when nobody is listening.
            If (Not (Me.mSessionCloseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSessionCloseCompleted(Me, New mSessionCloseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSessionRecovery", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSessionRecovery(ByVal iRequest As SessionRecovery_Request) As SessionRecovery_Response
            ' mSessionRecovery has only this blocking form, with no Begin/End or event-based
            ' counterparts, and it is sent without the SessionValue header.
            Dim results() As Object = Me.Invoke("mSessionRecovery", New Object() {iRequest})
            ' As with the other operations, the wrapped reply's single return value sits at index
            ' 0 and is cast to the recovery response type.
            Return CType(results(0),SessionRecovery_Response)
        End Function
        
    End Class
    
End Namespace
