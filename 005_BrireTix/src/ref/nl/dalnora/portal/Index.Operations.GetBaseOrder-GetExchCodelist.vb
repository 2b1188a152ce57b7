' Calls a set of operations on a remote SOAP web service through the inherited
' SoapHttpClientProtocol, offering each operation in three calling styles. A blocking method hands
' its one request object to Invoke and casts element 0 of the returned array to the matching
' response type. A Begin/End pair does the same through the IAsyncResult pattern. A pair of Async
' overloads plus a private completion handler implement the event-based pattern, turning the
' framework's InvokeCompletedEventArgs into a per-operation Completed event. The first nine
' operations declare a SOAP header bound to the SessionValue member, which the framework reads at
' call time; the last three operations declare none.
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
        
        ''' <summary>
        ''' The SoapHeader attribute names the SessionValue member of this class, and the framework
        ''' reads that member when the call is made and writes its value into the request's SOAP
        ''' header. The SoapDocumentMethod attribute fixes the SOAPAction and the request and
        ''' response namespaces. With Literal use and Wrapped style, the single parameter is
        ''' serialized as schema-defined XML inside an element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseOrder", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseOrder(ByVal iRequest As GetBaseOrder_Request) As GetBaseOrder_Response
            ' Invoke looks up this method's serialization metadata by the operation name, so the
            ' string must match the method name. It then serializes the argument array into the
            ' SOAP body, posts it to the proxy's Url and blocks until the reply is deserialized. A
            ' SOAP fault surfaces here as a SoapException and a transport failure as a
            ' WebException, so no value is returned in those cases.
            Dim results() As Object = Me.Invoke("mGetBaseOrder", New Object() {iRequest})
            ' The returned array holds the return value first, followed by any ByRef parameters.
            ' This operation has none, so one request yields a one-element array: results(0) is
            ' the response, and CType turns it into GetBaseOrder_Response. A Nothing element stays
            ' Nothing.
            Return CType(results(0),GetBaseOrder_Response)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback runs when the
        ''' reply arrives, and asyncState comes back through the IAsyncResult, so the caller can
        ''' match the callback to its request.
        ''' </summary>
        Public Function BeginmGetBaseOrder(ByVal iRequest As GetBaseOrder_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name and one-element argument array as the blocking call, so
            ' the message on the wire is identical; only the waiting differs.
            Return Me.BeginInvoke("mGetBaseOrder", New Object() {iRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginmGetBaseOrder. It waits if the call has
        ''' not finished yet, and errors of the asynchronous call are thrown here rather than from
        ''' the Begin method.
        ''' </summary>
        Public Function EndmGetBaseOrder(ByVal asyncResult As System.IAsyncResult) As GetBaseOrder_Response
            ' EndInvoke rethrows any fault or transport error captured while the request ran in
            ' the background.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the result exactly as the blocking method does, by taking element 0 of the
            ' returned array.
            Return CType(results(0),GetBaseOrder_Response)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state. The resulting Completed event then carries no token that
        ''' tells this call apart from other pending ones.
        ''' </summary>
        Public Overloads Sub mGetBaseOrderAsync(ByVal iRequest As GetBaseOrder_Request)
            Me.mGetBaseOrderAsync(iRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant: returns immediately and reports the outcome through the
        ''' mGetBaseOrderCompleted event instead of through a return value or an exception.
        ''' </summary>
        Public Overloads Sub mGetBaseOrderAsync(ByVal iRequest As GetBaseOrder_Request, ByVal userState As Object)
            ' The SendOrPostCallback field stays Nothing until the first asynchronous call of this
            ' operation. From then on the same delegate is reused, so repeated calls do not build
            ' a new one each time.
            If (Me.mGetBaseOrderOperationCompleted Is Nothing) Then
                Me.mGetBaseOrderOperationCompleted = AddressOf Me.OnmGetBaseOrderOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so when started on a UI
            ' thread the completion callback is posted back to that thread. userState passes
            ' through unchanged and is the token that CancelAsync takes to cancel this particular
            ' call.
            Me.InvokeAsync("mGetBaseOrder", New Object() {iRequest}, Me.mGetBaseOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The framework calls this once the reply, a failure or a cancellation is known, passing
        ''' an InvokeCompletedEventArgs typed as Object.
        ''' </summary>
        Private Sub OnmGetBaseOrderOperationCompleted(ByVal arg As Object)
            ' mGetBaseOrderCompletedEvent is the hidden backing field Visual Basic creates for the
            ' mGetBaseOrderCompleted event, and it is Nothing when no handler is attached. In that
            ' case the outcome is dropped, which skips the cast and the allocation of event
            ' arguments.
            If (Not (Me.mGetBaseOrderCompletedEvent) Is Nothing) Then
                ' The cast relies on the argument coming from InvokeAsync. A caller that passed
                ' any other type would get an InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on to the operation-specific
                ' event arguments. On failure, the error reaches the handler through these
                ' arguments instead of being thrown.
                RaiseEvent mGetBaseOrderCompleted(Me, New mGetBaseOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same header and binding setup as the order lookup. Only the operation name differs, so
        ''' the request is serialized under an mGetBaseOrderState wrapper element with its own
        ''' SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseOrderState", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseOrderState(ByVal iRequest As GetBaseOrderState_Request) As GetBaseOrderState_Response
            ' The name string has to stay in step with the method name. Renaming one without the
            ' other makes Invoke fail to find the method's metadata.
            Dim results() As Object = Me.Invoke("mGetBaseOrderState", New Object() {iRequest})
            ' Element 0 is the only element, since the operation has no ByRef parameters, and it
            ' is cast to the state response type.
            Return CType(results(0),GetBaseOrderState_Response)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pattern for this operation. Each Begin call needs exactly
        ''' one matching EndmGetBaseOrderState call to collect its result or error.
        ''' </summary>
        Public Function BeginmGetBaseOrderState(ByVal iRequest As GetBaseOrderState_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseOrderState", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBaseOrderState(ByVal asyncResult As System.IAsyncResult) As GetBaseOrderState_Response
            ' Waits for completion if needed and throws any error raised by the call before the
            ' result is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseOrderState_Response)
        End Function
        
        Public Overloads Sub mGetBaseOrderStateAsync(ByVal iRequest As GetBaseOrderState_Request)
            ' Delegates to the two-argument overload with no user state.
            Me.mGetBaseOrderStateAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBaseOrderStateAsync(ByVal iRequest As GetBaseOrderState_Request, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completions of different operations
            ' reach different handlers and raise different events.
            If (Me.mGetBaseOrderStateOperationCompleted Is Nothing) Then
                Me.mGetBaseOrderStateOperationCompleted = AddressOf Me.OnmGetBaseOrderStateOperationCompleted
            End If
            ' Returns before the reply arrives; the outcome appears later only through
            ' mGetBaseOrderStateCompleted.
            Me.InvokeAsync("mGetBaseOrderState", New Object() {iRequest}, Me.mGetBaseOrderStateOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseOrderStateOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no code has subscribed to mGetBaseOrderStateCompleted.
            If (Not (Me.mGetBaseOrderStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the raw results array along with the error and cancellation
                ' flags, and the user state given at the start.
                RaiseEvent mGetBaseOrderStateCompleted(Me, New mGetBaseOrderStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the SessionValue header like the preceding operations. Whatever that member
        ''' holds when a request starts is what gets sent, so changing it only affects requests
        ''' started afterwards.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBasePackagingGroup", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBasePackagingGroup(ByVal iRequest As GetBasePackagingGroup_Request) As GetBasePackagingGroup_Response
            ' Blocking round trip: the calling thread waits until the reply is deserialized or the
            ' proxy's Timeout expires.
            Dim results() As Object = Me.Invoke("mGetBasePackagingGroup", New Object() {iRequest})
            ' The cast yields GetBasePackagingGroup_Response, or Nothing when element 0 is
            ' Nothing.
            Return CType(results(0),GetBasePackagingGroup_Response)
        End Function
        
        Public Function BeginmGetBasePackagingGroup(ByVal iRequest As GetBasePackagingGroup_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback may run on a thread-pool thread rather than the thread that started the
            ' call.
            Return Me.BeginInvoke("mGetBasePackagingGroup", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBasePackagingGroup(ByVal asyncResult As System.IAsyncResult) As GetBasePackagingGroup_Response
            ' Calling this twice for the same IAsyncResult, or with one from another operation,
            ' breaks the pairing the pattern depends on.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBasePackagingGroup_Response)
        End Function
        
        Public Overloads Sub mGetBasePackagingGroupAsync(ByVal iRequest As GetBasePackagingGroup_Request)
            ' Convenience overload with no user state.
            Me.mGetBasePackagingGroupAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBasePackagingGroupAsync(ByVal iRequest As GetBasePackagingGroup_Request, ByVal userState As Object)
            ' Builds the completion delegate on first use, then reuses it for later calls of this
            ' operation.
            If (Me.mGetBasePackagingGroupOperationCompleted Is Nothing) Then
                Me.mGetBasePackagingGroupOperationCompleted = AddressOf Me.OnmGetBasePackagingGroupOperationCompleted
            End If
            Me.InvokeAsync("mGetBasePackagingGroup", New Object() {iRequest}, Me.mGetBasePackagingGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBasePackagingGroupOperationCompleted(ByVal arg As Object)
            ' Returns silently when mGetBasePackagingGroupCompleted has no handlers.
            If (Not (Me.mGetBasePackagingGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the completed call's data into the packaging-group event arguments and
                ' raises the event with this proxy as sender.
                RaiseEvent mGetBasePackagingGroupCompleted(Me, New mGetBasePackagingGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also bound to the SessionValue header and to the same request and response namespaces.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBasePhoneType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBasePhoneType(ByVal iRequest As GetBasePhoneType_Request) As GetBasePhoneType_Response
            ' One request object goes in as a one-element array; faults surface as exceptions from
            ' this line.
            Dim results() As Object = Me.Invoke("mGetBasePhoneType", New Object() {iRequest})
            ' Index 0 is the response; a successful reply to this operation produces no further
            ' elements.
            Return CType(results(0),GetBasePhoneType_Response)
        End Function
        
        Public Function BeginmGetBasePhoneType(ByVal iRequest As GetBasePhoneType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Does not wait for the reply; pair it with EndmGetBasePhoneType.
            Return Me.BeginInvoke("mGetBasePhoneType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBasePhoneType(ByVal asyncResult As System.IAsyncResult) As GetBasePhoneType_Response
            ' Blocks until the call finishes, then throws any error the call raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBasePhoneType_Response)
        End Function
        
        Public Overloads Sub mGetBasePhoneTypeAsync(ByVal iRequest As GetBasePhoneType_Request)
            Me.mGetBasePhoneTypeAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBasePhoneTypeAsync(ByVal iRequest As GetBasePhoneType_Request, ByVal userState As Object)
            ' Lazily sets the callback that will raise mGetBasePhoneTypeCompleted.
            If (Me.mGetBasePhoneTypeOperationCompleted Is Nothing) Then
                Me.mGetBasePhoneTypeOperationCompleted = AddressOf Me.OnmGetBasePhoneTypeOperationCompleted
            End If
            ' userState rides along to the completion event unchanged.
            Me.InvokeAsync("mGetBasePhoneType", New Object() {iRequest}, Me.mGetBasePhoneTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBasePhoneTypeOperationCompleted(ByVal arg As Object)
            ' Without a subscriber there is no one to receive the outcome, so nothing is done.
            If (Not (Me.mGetBasePhoneTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, error, cancellation flag and user state to the phone-type
                ' event arguments.
                RaiseEvent mGetBasePhoneTypeCompleted(Me, New mGetBasePhoneTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same header and binding setup; the request is wrapped in an mGetBaseRelationHerdType
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseRelationHerdType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseRelationHerdType(ByVal iRequest As GetBaseRelationHerdType_Request) As GetBaseRelationHerdType_Response
            ' Synchronous path: serializes, posts and waits for the reply in one call.
            Dim results() As Object = Me.Invoke("mGetBaseRelationHerdType", New Object() {iRequest})
            ' Element 0 becomes the herd-type response.
            Return CType(results(0),GetBaseRelationHerdType_Response)
        End Function
        
        Public Function BeginmGetBaseRelationHerdType(ByVal iRequest As GetBaseRelationHerdType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns an IAsyncResult that EndmGetBaseRelationHerdType later needs.
            Return Me.BeginInvoke("mGetBaseRelationHerdType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBaseRelationHerdType(ByVal asyncResult As System.IAsyncResult) As GetBaseRelationHerdType_Response
            ' Throws here if the background call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseRelationHerdType_Response)
        End Function
        
        Public Overloads Sub mGetBaseRelationHerdTypeAsync(ByVal iRequest As GetBaseRelationHerdType_Request)
            Me.mGetBaseRelationHerdTypeAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBaseRelationHerdTypeAsync(ByVal iRequest As GetBaseRelationHerdType_Request, ByVal userState As Object)
            ' First use creates the callback delegate; later calls reuse it.
            If (Me.mGetBaseRelationHerdTypeOperationCompleted Is Nothing) Then
                Me.mGetBaseRelationHerdTypeOperationCompleted = AddressOf Me.OnmGetBaseRelationHerdTypeOperationCompleted
            End If
            ' The callback is posted through the captured synchronization context when the call
            ' ends.
            Me.InvokeAsync("mGetBaseRelationHerdType", New Object() {iRequest}, Me.mGetBaseRelationHerdTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseRelationHerdTypeOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that event arguments are built only when someone
            ' listens.
            If (Not (Me.mGetBaseRelationHerdTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseRelationHerdTypeCompleted(Me, New mGetBaseRelationHerdTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another operation that sends the SessionValue header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseRelationNumberType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseRelationNumberType(ByVal iRequest As GetBaseRelationNumberType_Request) As GetBaseRelationNumberType_Response
            ' The operation name must match the method name for Invoke to find the serialization
            ' metadata.
            Dim results() As Object = Me.Invoke("mGetBaseRelationNumberType", New Object() {iRequest})
            ' Converts the single returned element to the number-type response.
            Return CType(results(0),GetBaseRelationNumberType_Response)
        End Function
        
        Public Function BeginmGetBaseRelationNumberType(ByVal iRequest As GetBaseRelationNumberType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request as the blocking form, without waiting.
            Return Me.BeginInvoke("mGetBaseRelationNumberType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBaseRelationNumberType(ByVal asyncResult As System.IAsyncResult) As GetBaseRelationNumberType_Response
            ' EndInvoke completes the pattern started by BeginmGetBaseRelationNumberType.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseRelationNumberType_Response)
        End Function
        
        Public Overloads Sub mGetBaseRelationNumberTypeAsync(ByVal iRequest As GetBaseRelationNumberType_Request)
            Me.mGetBaseRelationNumberTypeAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBaseRelationNumberTypeAsync(ByVal iRequest As GetBaseRelationNumberType_Request, ByVal userState As Object)
            ' One cached delegate per operation; this one is for the number-type lookup.
            If (Me.mGetBaseRelationNumberTypeOperationCompleted Is Nothing) Then
                Me.mGetBaseRelationNumberTypeOperationCompleted = AddressOf Me.OnmGetBaseRelationNumberTypeOperationCompleted
            End If
            ' Starts the call and returns; the result comes back through
            ' mGetBaseRelationNumberTypeCompleted.
            Me.InvokeAsync("mGetBaseRelationNumberType", New Object() {iRequest}, Me.mGetBaseRelationNumberTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseRelationNumberTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseRelationNumberTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler receives Error and Cancelled alongside the results, since errors are
                ' not thrown on this path.
                RaiseEvent mGetBaseRelationNumberTypeCompleted(Me, New mGetBaseRelationNumberTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Header-bearing operation with the same binding as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseUnit", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseUnit(ByVal iRequest As GetBaseUnit_Request) As GetBaseUnit_Response
            ' Blocks for the full round trip; for example, a call made with a 100000 ms Timeout
            ' waits at most that long before a WebException.
            Dim results() As Object = Me.Invoke("mGetBaseUnit", New Object() {iRequest})
            ' Element 0 is cast to the unit response.
            Return CType(results(0),GetBaseUnit_Response)
        End Function
        
        Public Function BeginmGetBaseUnit(ByVal iRequest As GetBaseUnit_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request.
            Return Me.BeginInvoke("mGetBaseUnit", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBaseUnit(ByVal asyncResult As System.IAsyncResult) As GetBaseUnit_Response
            ' Waits for completion, rethrows failures, then unpacks element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseUnit_Response)
        End Function
        
        Public Overloads Sub mGetBaseUnitAsync(ByVal iRequest As GetBaseUnit_Request)
            Me.mGetBaseUnitAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBaseUnitAsync(ByVal iRequest As GetBaseUnit_Request, ByVal userState As Object)
            ' Completion delegate created on the first asynchronous call only.
            If (Me.mGetBaseUnitOperationCompleted Is Nothing) Then
                Me.mGetBaseUnitOperationCompleted = AddressOf Me.OnmGetBaseUnitOperationCompleted
            End If
            ' Passes the request and the user state to the framework's event-based machinery.
            Me.InvokeAsync("mGetBaseUnit", New Object() {iRequest}, Me.mGetBaseUnitOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseUnitOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when mGetBaseUnitCompleted has no subscribers.
            If (Not (Me.mGetBaseUnitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseUnitCompleted(Me, New mGetBaseUnitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the SessionValue header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseUser", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseUser(ByVal iRequest As GetBaseUser_Request) As GetBaseUser_Response
            ' Serializes the user request and waits for the reply or an exception.
            Dim results() As Object = Me.Invoke("mGetBaseUser", New Object() {iRequest})
            ' Returns element 0 as the user response.
            Return CType(results(0),GetBaseUser_Response)
        End Function
        
        Public Function BeginmGetBaseUser(ByVal iRequest As GetBaseUser_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half for this operation; the result must be collected with EndmGetBaseUser.
            Return Me.BeginInvoke("mGetBaseUser", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBaseUser(ByVal asyncResult As System.IAsyncResult) As GetBaseUser_Response
            ' Any fault from the asynchronous call is thrown from this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseUser_Response)
        End Function
        
        Public Overloads Sub mGetBaseUserAsync(ByVal iRequest As GetBaseUser_Request)
            Me.mGetBaseUserAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBaseUserAsync(ByVal iRequest As GetBaseUser_Request, ByVal userState As Object)
            ' Lazily caches the callback for this operation.
            If (Me.mGetBaseUserOperationCompleted Is Nothing) Then
                Me.mGetBaseUserOperationCompleted = AddressOf Me.OnmGetBaseUserOperationCompleted
            End If
            ' Returns before the reply; the outcome arrives through mGetBaseUserCompleted.
            Me.InvokeAsync("mGetBaseUser", New Object() {iRequest}, Me.mGetBaseUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured synchronization context, so UI handlers can touch
                ' controls directly.
                RaiseEvent mGetBaseUserCompleted(Me, New mGetBaseUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Last operation bound to the SessionValue header; the three operations after it declare
        ''' none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseRelation", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseRelation(ByVal iRequest As GetBaseRelation_Request) As GetBaseRelation_Response
            ' Synchronous call for the relation lookup.
            Dim results() As Object = Me.Invoke("mGetBaseRelation", New Object() {iRequest})
            ' Element 0 cast to the relation response.
            Return CType(results(0),GetBaseRelation_Response)
        End Function
        
        Public Function BeginmGetBaseRelation(ByVal iRequest As GetBaseRelation_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once with an IAsyncResult for EndmGetBaseRelation.
            Return Me.BeginInvoke("mGetBaseRelation", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetBaseRelation(ByVal asyncResult As System.IAsyncResult) As GetBaseRelation_Response
            ' Blocks if still running and throws on failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseRelation_Response)
        End Function
        
        Public Overloads Sub mGetBaseRelationAsync(ByVal iRequest As GetBaseRelation_Request)
            Me.mGetBaseRelationAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetBaseRelationAsync(ByVal iRequest As GetBaseRelation_Request, ByVal userState As Object)
            ' Creates the completion callback only once.
            If (Me.mGetBaseRelationOperationCompleted Is Nothing) Then
                Me.mGetBaseRelationOperationCompleted = AddressOf Me.OnmGetBaseRelationOperationCompleted
            End If
            ' Starts the event-based call, with userState as the token for cancellation and
            ' matching.
            Me.InvokeAsync("mGetBaseRelation", New Object() {iRequest}, Me.mGetBaseRelationOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseRelationOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseRelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mGetBaseRelationCompleted with the outcome of the finished call.
                RaiseEvent mGetBaseRelationCompleted(Me, New mGetBaseRelationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the operations above, this one has no SoapHeader attribute, so no SessionValue
        ''' header is sent even when the member is set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchAnimalInfo", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchAnimalInfo(ByVal iRequest As GetExchAnimalInfo_Request) As GetExchAnimalInfo_Response
            ' Same Invoke path as the others; the message carries only the body with the request.
            Dim results() As Object = Me.Invoke("mGetExchAnimalInfo", New Object() {iRequest})
            ' Element 0 becomes the animal-info response.
            Return CType(results(0),GetExchAnimalInfo_Response)
        End Function
        
        Public Function BeginmGetExchAnimalInfo(ByVal iRequest As GetExchAnimalInfo_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the header-less request without waiting.
            Return Me.BeginInvoke("mGetExchAnimalInfo", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetExchAnimalInfo(ByVal asyncResult As System.IAsyncResult) As GetExchAnimalInfo_Response
            ' Completes the call and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchAnimalInfo_Response)
        End Function
        
        Public Overloads Sub mGetExchAnimalInfoAsync(ByVal iRequest As GetExchAnimalInfo_Request)
            Me.mGetExchAnimalInfoAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetExchAnimalInfoAsync(ByVal iRequest As GetExchAnimalInfo_Request, ByVal userState As Object)
            ' Caches the completion delegate for the animal-info operation.
            If (Me.mGetExchAnimalInfoOperationCompleted Is Nothing) Then
                Me.mGetExchAnimalInfoOperationCompleted = AddressOf Me.OnmGetExchAnimalInfoOperationCompleted
            End If
            ' Result delivered later through mGetExchAnimalInfoCompleted.
            Me.InvokeAsync("mGetExchAnimalInfo", New Object() {iRequest}, Me.mGetExchAnimalInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetExchAnimalInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetExchAnimalInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the results instead of being thrown.
                RaiseEvent mGetExchAnimalInfoCompleted(Me, New mGetExchAnimalInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also declares no SOAP header, so the request goes out without a SessionValue header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchAnimalInfoOverview", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchAnimalInfoOverview(ByVal iRequest As GetExchAnimalInfoOverview_Request) As GetExchAnimalInfoOverview_Response
            ' Blocks until the overview reply is deserialized.
            Dim results() As Object = Me.Invoke("mGetExchAnimalInfoOverview", New Object() {iRequest})
            ' Casts element 0 to the overview response.
            Return CType(results(0),GetExchAnimalInfoOverview_Response)
        End Function
        
        Public Function BeginmGetExchAnimalInfoOverview(ByVal iRequest As GetExchAnimalInfoOverview_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start; pair it with EndmGetExchAnimalInfoOverview.
            Return Me.BeginInvoke("mGetExchAnimalInfoOverview", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetExchAnimalInfoOverview(ByVal asyncResult As System.IAsyncResult) As GetExchAnimalInfoOverview_Response
            ' Waits, rethrows errors, then reads element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchAnimalInfoOverview_Response)
        End Function
        
        Public Overloads Sub mGetExchAnimalInfoOverviewAsync(ByVal iRequest As GetExchAnimalInfoOverview_Request)
            Me.mGetExchAnimalInfoOverviewAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetExchAnimalInfoOverviewAsync(ByVal iRequest As GetExchAnimalInfoOverview_Request, ByVal userState As Object)
            ' First asynchronous call sets up the delegate.
            If (Me.mGetExchAnimalInfoOverviewOperationCompleted Is Nothing) Then
                Me.mGetExchAnimalInfoOverviewOperationCompleted = AddressOf Me.OnmGetExchAnimalInfoOverviewOperationCompleted
            End If
            ' Returns immediately; the overview event reports the outcome.
            Me.InvokeAsync("mGetExchAnimalInfoOverview", New Object() {iRequest}, Me.mGetExchAnimalInfoOverviewOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetExchAnimalInfoOverviewOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when nobody listens.
            If (Not (Me.mGetExchAnimalInfoOverviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetExchAnimalInfoOverviewCompleted(Me, New mGetExchAnimalInfoOverviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third header-less operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchCodelist", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchCodelist(ByVal iRequest As GetExchCodelist_Request) As GetExchCodelist_Response
            ' The synchronous call serializes the codelist request and waits.
            Dim results() As Object = Me.Invoke("mGetExchCodelist", New Object() {iRequest})
            ' Element 0 becomes the codelist response, or Nothing if the reply carried none.
            Return CType(results(0),GetExchCodelist_Response)
        End Function
        
        Public Function BeginmGetExchCodelist(ByVal iRequest As GetExchCodelist_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the IAsyncResult pattern for the codelist.
            Return Me.BeginInvoke("mGetExchCodelist", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetExchCodelist(ByVal asyncResult As System.IAsyncResult) As GetExchCodelist_Response
            ' Rethrows any failure from the background call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks exactly as the blocking form: for a one-element results array, results(0) is
            ' the response.
            Return CType(results(0),GetExchCodelist_Response)
        End Function
        
        Public Overloads Sub mGetExchCodelistAsync(ByVal iRequest As GetExchCodelist_Request)
            Me.mGetExchCodelistAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mGetExchCodelistAsync(ByVal iRequest As GetExchCodelist_Request, ByVal userState As Object)
            ' The delegate is created once per proxy instance.
            If (Me.mGetExchCodelistOperationCompleted Is Nothing) Then
                Me.mGetExchCodelistOperationCompleted = AddressOf Me.OnmGetExchCodelistOperationCompleted
            End If
            ' Starts the codelist call and returns before any reply.
            Me.InvokeAsync("mGetExchCodelist", New Object() {iRequest}, Me.mGetExchCodelistOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetExchCodelistOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.mGetExchCodelistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the completed call's results, error, cancellation flag and user state to
                ' the codelist event.
                RaiseEvent mGetExchCodelistCompleted(Me, New mGetExchCodelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
