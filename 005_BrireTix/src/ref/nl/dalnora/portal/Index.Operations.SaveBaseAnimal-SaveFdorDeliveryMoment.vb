' Sends save requests to a SOAP web service and returns typed responses. Each operation can be
' called in three ways, and all of them go through the base SoapHttpClientProtocol: a blocking
' call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based
' Async call through InvokeAsync. In the event style, each operation keeps its own callback field,
' created on first use. The base class calls that callback when the reply arrives, and it
' re-raises the result as an operation-specific Completed event. All operations here except
' mSaveExchTreatment send the SessionValue SOAP header, so that member must be set before those
' calls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' SoapHeaderAttribute makes the base class serialize the class member named SessionValue
        ''' into the request's SOAP header. The action URI and the request and response namespaces
        ''' must match the service contract exactly. With Wrapped literal style, iRequest is placed
        ''' inside an element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseAnimal", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseAnimal(ByVal iRequest As SaveBaseAnimal_Request) As SaveBaseAnimal_Response
            ' Invoke uses this name string to look up the method's SOAP metadata from the
            ' attributes above. If the function is renamed without changing the string, the call
            ' fails. Invoke blocks until the reply arrives and throws a SoapException when the
            ' service returns a fault.
            Dim results() As Object = Me.Invoke("mSaveBaseAnimal", New Object() {iRequest})
            ' There are no ByRef parameters, so the response body's return value is the only entry
            ' and sits at index 0. An empty return element gives Nothing, and a value of another
            ' type throws InvalidCastException.
            Return CType(results(0),SaveBaseAnimal_Response)
        End Function

        ''' <summary>
        ''' This is the Begin half of the IAsyncResult pattern. It returns at once. callback runs
        ''' when the reply is in, and asyncState comes back as the result's AsyncState.
        ''' </summary>
        Public Function BeginmSaveBaseAnimal(ByVal iRequest As SaveBaseAnimal_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mSaveBaseAnimal", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseAnimal(ByVal asyncResult As System.IAsyncResult) As SaveBaseAnimal_Response
            ' EndInvoke waits if the request is still running and rethrows any failure from it.
            ' Errors therefore appear here, not in the Begin call. Pass it the IAsyncResult
            ' returned by BeginmSaveBaseAnimal.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveBaseAnimal_Response)
        End Function

        Public Overloads Sub mSaveBaseAnimalAsync(ByVal iRequest As SaveBaseAnimal_Request)
            ' Forwards with Nothing as userState, so the completion event's UserState is Nothing
            ' and the call cannot be told apart from other pending calls made the same way.
            Me.mSaveBaseAnimalAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseAnimalAsync(ByVal iRequest As SaveBaseAnimal_Request, ByVal userState As Object)
            ' The delegate is built only on the first async call and kept in the field. Every
            ' later call passes the same instance to InvokeAsync instead of creating a new one.
            If (Me.mSaveBaseAnimalOperationCompleted Is Nothing) Then
                Me.mSaveBaseAnimalOperationCompleted = AddressOf Me.OnmSaveBaseAnimalOperationCompleted
            End If
            ' InvokeAsync returns immediately. The base class captures the caller's
            ' synchronization context and posts the callback there, so in a UI application the
            ' Completed event is raised on the UI thread. userState labels this call in the event
            ' args and is the key that CancelAsync uses.
            Me.InvokeAsync("mSaveBaseAnimal", New Object() {iRequest}, Me.mSaveBaseAnimalOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Called by the base class once the InvokeAsync request has finished, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnmSaveBaseAnimalOperationCompleted(ByVal arg As Object)
            ' mSaveBaseAnimalCompletedEvent is the hidden backing field that Visual Basic creates
            ' for the mSaveBaseAnimalCompleted event. When no handler is attached, the result is
            ' dropped without building event args.
            If (Not (Me.mSaveBaseAnimalCompletedEvent) Is Nothing) Then
                ' arg arrives typed as Object because the callback is a SendOrPostCallback. The
                ' base class always passes an InvokeCompletedEventArgs, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' is set or Cancelled is true, the handler must check those before reading the
                ' result.
                RaiseEvent mSaveBaseAnimalCompleted(Me, New mSaveBaseAnimalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Follows the same attribute layout as mSaveBaseAnimal. Only the action URI and the
        ''' request and response types differ, so the same header must be set before calling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseAnimalMovementGroup", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseAnimalMovementGroup(ByVal iRequest As SaveBaseAnimalMovementGroup_Request) As SaveBaseAnimalMovementGroup_Response
            ' The string passed here must match this function's name, so the base class can find
            ' the right SOAP metadata.
            Dim results() As Object = Me.Invoke("mSaveBaseAnimalMovementGroup", New Object() {iRequest})
            ' Index 0 is the only return value. Cast failures surface as InvalidCastException, not
            ' as SOAP faults.
            Return CType(results(0),SaveBaseAnimalMovementGroup_Response)
        End Function

        Public Function BeginmSaveBaseAnimalMovementGroup(ByVal iRequest As SaveBaseAnimalMovementGroup_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this call with EndmSaveBaseAnimalMovementGroup, which returns the typed
            ' response and throws any failure.
            Return Me.BeginInvoke("mSaveBaseAnimalMovementGroup", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseAnimalMovementGroup(ByVal asyncResult As System.IAsyncResult) As SaveBaseAnimalMovementGroup_Response
            ' Blocks if called before the request completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveBaseAnimalMovementGroup_Response)
        End Function

        Public Overloads Sub mSaveBaseAnimalMovementGroupAsync(ByVal iRequest As SaveBaseAnimalMovementGroup_Request)
            ' With userState as Nothing, the event handler can only tell calls apart by their
            ' results.
            Me.mSaveBaseAnimalMovementGroupAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseAnimalMovementGroupAsync(ByVal iRequest As SaveBaseAnimalMovementGroup_Request, ByVal userState As Object)
            ' Each operation has its own callback field, so starting this operation never triggers
            ' another operation's Completed event.
            If (Me.mSaveBaseAnimalMovementGroupOperationCompleted Is Nothing) Then
                Me.mSaveBaseAnimalMovementGroupOperationCompleted = AddressOf Me.OnmSaveBaseAnimalMovementGroupOperationCompleted
            End If
            ' The request array holds the single iRequest argument, in the same order as the
            ' method's parameters.
            Me.InvokeAsync("mSaveBaseAnimalMovementGroup", New Object() {iRequest}, Me.mSaveBaseAnimalMovementGroupOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseAnimalMovementGroupOperationCompleted(ByVal arg As Object)
            ' Testing the backing field only avoids building event args, because RaiseEvent
            ' already does nothing when no handler is attached.
            If (Not (Me.mSaveBaseAnimalMovementGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built from the base class's results array. The typed response
                ' itself is read inside mSaveBaseAnimalMovementGroupCompletedEventArgs.
                RaiseEvent mSaveBaseAnimalMovementGroupCompleted(Me, New mSaveBaseAnimalMovementGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseAnimalMovementGroupItem", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseAnimalMovementGroupItem(ByVal iRequest As SaveBaseAnimalMovementGroupItem_Request) As SaveBaseAnimalMovementGroupItem_Response
            ' Blocks the calling thread for the whole round trip, so on a UI thread the Async or
            ' Begin form keeps the interface responsive.
            Dim results() As Object = Me.Invoke("mSaveBaseAnimalMovementGroupItem", New Object() {iRequest})
            Return CType(results(0),SaveBaseAnimalMovementGroupItem_Response)
        End Function

        Public Function BeginmSaveBaseAnimalMovementGroupItem(ByVal iRequest As SaveBaseAnimalMovementGroupItem_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is not sent to the service. It only travels with the IAsyncResult so the
            ' callback can find its context.
            Return Me.BeginInvoke("mSaveBaseAnimalMovementGroupItem", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseAnimalMovementGroupItem(ByVal asyncResult As System.IAsyncResult) As SaveBaseAnimalMovementGroupItem_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A nil or missing return element in the reply gives Nothing here rather than an
            ' exception.
            Return CType(results(0),SaveBaseAnimalMovementGroupItem_Response)
        End Function

        Public Overloads Sub mSaveBaseAnimalMovementGroupItemAsync(ByVal iRequest As SaveBaseAnimalMovementGroupItem_Request)
            Me.mSaveBaseAnimalMovementGroupItemAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseAnimalMovementGroupItemAsync(ByVal iRequest As SaveBaseAnimalMovementGroupItem_Request, ByVal userState As Object)
            If (Me.mSaveBaseAnimalMovementGroupItemOperationCompleted Is Nothing) Then
                ' On a second call, the If is skipped and the delegate stored on the first call is
                ' reused.
                Me.mSaveBaseAnimalMovementGroupItemOperationCompleted = AddressOf Me.OnmSaveBaseAnimalMovementGroupItemOperationCompleted
            End If
            ' Two calls made before the first finishes both complete through the same callback.
            ' Only UserState tells their events apart.
            Me.InvokeAsync("mSaveBaseAnimalMovementGroupItem", New Object() {iRequest}, Me.mSaveBaseAnimalMovementGroupItemOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseAnimalMovementGroupItemOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the reply arrives miss this completion, because the check
            ' happens only once, when the callback runs.
            If (Not (Me.mSaveBaseAnimalMovementGroupItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveBaseAnimalMovementGroupItemCompleted(Me, New mSaveBaseAnimalMovementGroupItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseArticle(ByVal iRequest As SaveBaseArticle_Request) As SaveBaseArticle_Response
            ' For example, mSaveBaseArticle(req) sends one request with req wrapped in an
            ' mSaveBaseArticle element. It then returns the reply's single result, cast to
            ' SaveBaseArticle_Response.
            Dim results() As Object = Me.Invoke("mSaveBaseArticle", New Object() {iRequest})
            Return CType(results(0),SaveBaseArticle_Response)
        End Function

        Public Function BeginmSaveBaseArticle(ByVal iRequest As SaveBaseArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns an IAsyncResult at once. The caller must still call EndmSaveBaseArticle to
            ' get the response or the error.
            Return Me.BeginInvoke("mSaveBaseArticle", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseArticle(ByVal asyncResult As System.IAsyncResult) As SaveBaseArticle_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index 0 cast as the blocking form.
            Return CType(results(0),SaveBaseArticle_Response)
        End Function

        Public Overloads Sub mSaveBaseArticleAsync(ByVal iRequest As SaveBaseArticle_Request)
            Me.mSaveBaseArticleAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Trace: mSaveBaseArticleAsync(req, tag) stores the callback field if it is empty. It then
        ''' starts the request. When the request finishes, OnmSaveBaseArticleOperationCompleted
        ''' raises mSaveBaseArticleCompleted with UserState equal to tag.
        ''' </summary>
        Public Overloads Sub mSaveBaseArticleAsync(ByVal iRequest As SaveBaseArticle_Request, ByVal userState As Object)
            If (Me.mSaveBaseArticleOperationCompleted Is Nothing) Then
                Me.mSaveBaseArticleOperationCompleted = AddressOf Me.OnmSaveBaseArticleOperationCompleted
            End If
            Me.InvokeAsync("mSaveBaseArticle", New Object() {iRequest}, Me.mSaveBaseArticleOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseArticleOperationCompleted(ByVal arg As Object)
            If (Not (Me.mSaveBaseArticleCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class always calling this callback with
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveBaseArticleCompleted(Me, New mSaveBaseArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseDeliveryMoment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseDeliveryMoment(ByVal iRequest As SaveBaseDeliveryMoment_Request) As SaveBaseDeliveryMoment_Response
            ' A fault from the service arrives as a SoapException thrown from this line.
            Dim results() As Object = Me.Invoke("mSaveBaseDeliveryMoment", New Object() {iRequest})
            Return CType(results(0),SaveBaseDeliveryMoment_Response)
        End Function

        Public Function BeginmSaveBaseDeliveryMoment(ByVal iRequest As SaveBaseDeliveryMoment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback may run on a thread-pool thread. Unlike the Async form, this style does
            ' not post the callback back to the caller's context.
            Return Me.BeginInvoke("mSaveBaseDeliveryMoment", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseDeliveryMoment(ByVal asyncResult As System.IAsyncResult) As SaveBaseDeliveryMoment_Response
            ' Exceptions from the request are rethrown here, on the thread that calls
            ' EndmSaveBaseDeliveryMoment.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SaveBaseDeliveryMoment_Response)
        End Function

        Public Overloads Sub mSaveBaseDeliveryMomentAsync(ByVal iRequest As SaveBaseDeliveryMoment_Request)
            Me.mSaveBaseDeliveryMomentAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseDeliveryMomentAsync(ByVal iRequest As SaveBaseDeliveryMoment_Request, ByVal userState As Object)
            ' The field check runs on every async call. Only the first call assigns the field.
            If (Me.mSaveBaseDeliveryMomentOperationCompleted Is Nothing) Then
                Me.mSaveBaseDeliveryMomentOperationCompleted = AddressOf Me.OnmSaveBaseDeliveryMomentOperationCompleted
            End If
            ' The same callback field serves every concurrent call of this operation.
            Me.InvokeAsync("mSaveBaseDeliveryMoment", New Object() {iRequest}, Me.mSaveBaseDeliveryMomentOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseDeliveryMomentOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, a completed async save of this kind reports nothing,
            ' including its errors.
            If (Not (Me.mSaveBaseDeliveryMomentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveBaseDeliveryMomentCompleted(Me, New mSaveBaseDeliveryMomentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBasePackaging", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBasePackaging(ByVal iRequest As SaveBasePackaging_Request) As SaveBasePackaging_Response
            ' The operation name string and the action URI in the attribute refer to the same
            ' service operation.
            Dim results() As Object = Me.Invoke("mSaveBasePackaging", New Object() {iRequest})
            Return CType(results(0),SaveBasePackaging_Response)
        End Function

        Public Function BeginmSaveBasePackaging(ByVal iRequest As SaveBasePackaging_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request starts at once and is not blocked by pending async calls of other
            ' operations.
            Return Me.BeginInvoke("mSaveBasePackaging", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBasePackaging(ByVal asyncResult As System.IAsyncResult) As SaveBasePackaging_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing when the response body carries no result element.
            Return CType(results(0),SaveBasePackaging_Response)
        End Function

        Public Overloads Sub mSaveBasePackagingAsync(ByVal iRequest As SaveBasePackaging_Request)
            Me.mSaveBasePackagingAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBasePackagingAsync(ByVal iRequest As SaveBasePackaging_Request, ByVal userState As Object)
            If (Me.mSaveBasePackagingOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the callback raises events only on the
                ' proxy that started the call.
                Me.mSaveBasePackagingOperationCompleted = AddressOf Me.OnmSaveBasePackagingOperationCompleted
            End If
            ' Pass a distinct userState for each pending call so CancelAsync and the event handler
            ' can single it out.
            Me.InvokeAsync("mSaveBasePackaging", New Object() {iRequest}, Me.mSaveBasePackagingOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBasePackagingOperationCompleted(ByVal arg As Object)
            If (Not (Me.mSaveBasePackagingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled calls still raise the event, with Cancelled set to True.
                RaiseEvent mSaveBasePackagingCompleted(Me, New mSaveBasePackagingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseRelation", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseRelation(ByVal iRequest As SaveBaseRelation_Request) As SaveBaseRelation_Response
            ' The request element is named after the operation, because the binding uses Wrapped
            ' parameter style.
            Dim results() As Object = Me.Invoke("mSaveBaseRelation", New Object() {iRequest})
            Return CType(results(0),SaveBaseRelation_Response)
        End Function

        Public Function BeginmSaveBaseRelation(ByVal iRequest As SaveBaseRelation_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns before the request is sent over the network. Failures show up only in
            ' EndmSaveBaseRelation.
            Return Me.BeginInvoke("mSaveBaseRelation", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseRelation(ByVal asyncResult As System.IAsyncResult) As SaveBaseRelation_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casting the only return value gives the typed response.
            Return CType(results(0),SaveBaseRelation_Response)
        End Function

        Public Overloads Sub mSaveBaseRelationAsync(ByVal iRequest As SaveBaseRelation_Request)
            Me.mSaveBaseRelationAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseRelationAsync(ByVal iRequest As SaveBaseRelation_Request, ByVal userState As Object)
            If (Me.mSaveBaseRelationOperationCompleted Is Nothing) Then
                ' The field is created lazily on the first async call.
                Me.mSaveBaseRelationOperationCompleted = AddressOf Me.OnmSaveBaseRelationOperationCompleted
            End If
            ' The callback runs through the captured synchronization context when the request
            ' ends.
            Me.InvokeAsync("mSaveBaseRelation", New Object() {iRequest}, Me.mSaveBaseRelationOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseRelationOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply is discarded, errors included.
            If (Not (Me.mSaveBaseRelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveBaseRelationCompleted(Me, New mSaveBaseRelationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseRelationAnimal", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseRelationAnimal(ByVal iRequest As SaveBaseRelationAnimal_Request) As SaveBaseRelationAnimal_Response
            ' A blocking call. It throws a SoapException on a service fault and a WebException on
            ' transport failure.
            Dim results() As Object = Me.Invoke("mSaveBaseRelationAnimal", New Object() {iRequest})
            Return CType(results(0),SaveBaseRelationAnimal_Response)
        End Function

        Public Function BeginmSaveBaseRelationAnimal(ByVal iRequest As SaveBaseRelationAnimal_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState go to the base class unchanged.
            Return Me.BeginInvoke("mSaveBaseRelationAnimal", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseRelationAnimal(ByVal asyncResult As System.IAsyncResult) As SaveBaseRelationAnimal_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows the failure of the request that the IAsyncResult belongs to.
            Return CType(results(0),SaveBaseRelationAnimal_Response)
        End Function

        Public Overloads Sub mSaveBaseRelationAnimalAsync(ByVal iRequest As SaveBaseRelationAnimal_Request)
            Me.mSaveBaseRelationAnimalAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseRelationAnimalAsync(ByVal iRequest As SaveBaseRelationAnimal_Request, ByVal userState As Object)
            If (Me.mSaveBaseRelationAnimalOperationCompleted Is Nothing) Then
                ' Each later call reuses the stored delegate.
                Me.mSaveBaseRelationAnimalOperationCompleted = AddressOf Me.OnmSaveBaseRelationAnimalOperationCompleted
            End If
            ' userState may be Nothing, which is what the one-argument overload passes.
            Me.InvokeAsync("mSaveBaseRelationAnimal", New Object() {iRequest}, Me.mSaveBaseRelationAnimalOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseRelationAnimalOperationCompleted(ByVal arg As Object)
            If (Not (Me.mSaveBaseRelationAnimalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets this proxy as sender along with the call's outcome.
                RaiseEvent mSaveBaseRelationAnimalCompleted(Me, New mSaveBaseRelationAnimalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveBaseRelationHerd", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveBaseRelationHerd(ByVal iRequest As SaveBaseRelationHerd_Request) As SaveBaseRelationHerd_Response
            ' Blocks until the service replies or the proxy's timeout passes.
            Dim results() As Object = Me.Invoke("mSaveBaseRelationHerd", New Object() {iRequest})
            Return CType(results(0),SaveBaseRelationHerd_Response)
        End Function

        Public Function BeginmSaveBaseRelationHerd(ByVal iRequest As SaveBaseRelationHerd_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this call with EndmSaveBaseRelationHerd to get the response.
            Return Me.BeginInvoke("mSaveBaseRelationHerd", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveBaseRelationHerd(ByVal asyncResult As System.IAsyncResult) As SaveBaseRelationHerd_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the only return value.
            Return CType(results(0),SaveBaseRelationHerd_Response)
        End Function

        Public Overloads Sub mSaveBaseRelationHerdAsync(ByVal iRequest As SaveBaseRelationHerd_Request)
            Me.mSaveBaseRelationHerdAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveBaseRelationHerdAsync(ByVal iRequest As SaveBaseRelationHerd_Request, ByVal userState As Object)
            If (Me.mSaveBaseRelationHerdOperationCompleted Is Nothing) Then
                ' Created once per proxy instance, then reused.
                Me.mSaveBaseRelationHerdOperationCompleted = AddressOf Me.OnmSaveBaseRelationHerdOperationCompleted
            End If
            ' Returns immediately. The Completed event reports the outcome.
            Me.InvokeAsync("mSaveBaseRelationHerd", New Object() {iRequest}, Me.mSaveBaseRelationHerdOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveBaseRelationHerdOperationCompleted(ByVal arg As Object)
            ' The check avoids building event args when nobody listens.
            If (Not (Me.mSaveBaseRelationHerdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveBaseRelationHerdCompleted(Me, New mSaveBaseRelationHerdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This attribute has no SoapHeaderAttribute, unlike every other operation here.
        ''' SessionValue is therefore not sent with this request, even when it is set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveExchTreatment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveExchTreatment(ByVal iRequest As SaveExchTreatment_Request) As SaveExchTreatment_Response
            ' The request goes out without a SOAP header, so the service receives only iRequest.
            Dim results() As Object = Me.Invoke("mSaveExchTreatment", New Object() {iRequest})
            Return CType(results(0),SaveExchTreatment_Response)
        End Function

        Public Function BeginmSaveExchTreatment(ByVal iRequest As SaveExchTreatment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form also sends no SessionValue header.
            Return Me.BeginInvoke("mSaveExchTreatment", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveExchTreatment(ByVal asyncResult As System.IAsyncResult) As SaveExchTreatment_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing when the reply carries no result.
            Return CType(results(0),SaveExchTreatment_Response)
        End Function

        Public Overloads Sub mSaveExchTreatmentAsync(ByVal iRequest As SaveExchTreatment_Request)
            Me.mSaveExchTreatmentAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveExchTreatmentAsync(ByVal iRequest As SaveExchTreatment_Request, ByVal userState As Object)
            ' Lazily creates this operation's own callback delegate.
            If (Me.mSaveExchTreatmentOperationCompleted Is Nothing) Then
                Me.mSaveExchTreatmentOperationCompleted = AddressOf Me.OnmSaveExchTreatmentOperationCompleted
            End If
            ' Headerless like the blocking form. The attribute on mSaveExchTreatment controls
            ' every calling style.
            Me.InvokeAsync("mSaveExchTreatment", New Object() {iRequest}, Me.mSaveExchTreatmentOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveExchTreatmentOperationCompleted(ByVal arg As Object)
            ' No handler means the result is dropped.
            If (Not (Me.mSaveExchTreatmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveExchTreatmentCompleted(Me, New mSaveExchTreatmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header, like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveFdorArticleProductionType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveFdorArticleProductionType(ByVal iRequest As SaveFdorArticleProductionType_Request) As SaveFdorArticleProductionType_Response
            ' The name string must match the function name so the base class can find its SOAP
            ' metadata.
            Dim results() As Object = Me.Invoke("mSaveFdorArticleProductionType", New Object() {iRequest})
            Return CType(results(0),SaveFdorArticleProductionType_Response)
        End Function

        Public Function BeginmSaveFdorArticleProductionType(ByVal iRequest As SaveFdorArticleProductionType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. Call EndmSaveFdorArticleProductionType for the result.
            Return Me.BeginInvoke("mSaveFdorArticleProductionType", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmSaveFdorArticleProductionType(ByVal asyncResult As System.IAsyncResult) As SaveFdorArticleProductionType_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the only return value.
            Return CType(results(0),SaveFdorArticleProductionType_Response)
        End Function

        Public Overloads Sub mSaveFdorArticleProductionTypeAsync(ByVal iRequest As SaveFdorArticleProductionType_Request)
            Me.mSaveFdorArticleProductionTypeAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mSaveFdorArticleProductionTypeAsync(ByVal iRequest As SaveFdorArticleProductionType_Request, ByVal userState As Object)
            If (Me.mSaveFdorArticleProductionTypeOperationCompleted Is Nothing) Then
                ' The callback is stored on first use.
                Me.mSaveFdorArticleProductionTypeOperationCompleted = AddressOf Me.OnmSaveFdorArticleProductionTypeOperationCompleted
            End If
            ' Uses the caller's synchronization context for completion.
            Me.InvokeAsync("mSaveFdorArticleProductionType", New Object() {iRequest}, Me.mSaveFdorArticleProductionTypeOperationCompleted, userState)
        End Sub

        Private Sub OnmSaveFdorArticleProductionTypeOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached.
            If (Not (Me.mSaveFdorArticleProductionTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mSaveFdorArticleProductionTypeCompleted(Me, New mSaveFdorArticleProductionTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends SessionValue as a SOAP header. This operation has only the blocking form in this
        ''' class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mSaveFdorDeliveryMoment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mSaveFdorDeliveryMoment(ByVal iRequest As SaveFdorDeliveryMoment_Request) As SaveFdorDeliveryMoment_Response
            ' Blocks until the reply arrives and throws a SoapException on a service fault.
            Dim results() As Object = Me.Invoke("mSaveFdorDeliveryMoment", New Object() {iRequest})
            ' The reply's only return value, cast to SaveFdorDeliveryMoment_Response. It is
            ' Nothing when the result element is absent.
            Return CType(results(0),SaveFdorDeliveryMoment_Response)
        End Function

    End Class

End Namespace
