' Adds client calls for eleven delete operations of a SOAP service to the Index proxy, each in a
' blocking form, a Begin/End pair and an event-based Async form, plus the completion handler for
' mDeleteBaseDeliveryMoment. Every operation takes the same path: the request object is wrapped in
' a one-element Object array and handed by operation name to the SoapHttpClientProtocol base. The
' base sends it as a document/literal wrapped SOAP message and returns an array whose first
' element is cast back to the matching response type. The Async forms cache one SendOrPostCallback
' per operation in a field, and that callback converts the framework's InvokeCompletedEventArgs
' into the operation's typed args before raising its Completed event. Every operation here except
' mDeleteExchTreatment also sends the instance's SessionValue member as a SOAP header, so the
' value it holds at call time travels with each request.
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
        ''' Runs when an InvokeAsync call for mDeleteBaseDeliveryMoment finishes. The framework
        ''' posts it through the synchronization context captured when the async call started, so in
        ''' a Windows Forms or WPF app the handlers run on the UI thread that started the call.
        ''' </summary>
        Private Sub OnmDeleteBaseDeliveryMomentOperationCompleted(ByVal arg As Object)
            ' In VB, Is binds tighter than Not, so this reads Not (field Is Nothing). The event's
            ' hidden backing field is non-null only while at least one handler is attached; with
            ' none, the cast and the args allocation are skipped.
            If (Not (Me.mDeleteBaseDeliveryMomentCompletedEvent) Is Nothing) Then
                ' arg is typed Object because it arrives through a SendOrPostCallback; the
                ' framework passes an InvokeCompletedEventArgs, and CType recovers it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args in that
                ' order. A failed call does not throw here; handlers see the failure through Error
                ' instead.
                RaiseEvent mDeleteBaseDeliveryMomentCompleted(Me, New mDeleteBaseDeliveryMomentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBasePackaging", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBasePackaging(ByVal iRequest As DeleteBasePackaging_Request) As DeleteBasePackaging_Response
            ' Invoke finds the SOAP method by this name string, so it must equal the method's own
            ' name for the framework to read its attributes. It serializes iRequest inside a
            ' wrapper element, adds the SessionValue header, posts over HTTP and blocks until the
            ' reply is parsed. A SOAP fault is thrown as a SoapException.
            Dim results() As Object = Me.Invoke("mDeleteBasePackaging", New Object() {iRequest})
            ' The returned array holds the return value at index 0, followed by any ByRef values,
            ' of which these operations have none. CType narrows it to the response type, and a
            ' Nothing element stays Nothing.
            Return CType(results(0),DeleteBasePackaging_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteBasePackaging(ByVal iRequest As DeleteBasePackaging_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. callback, if given,
            ' runs on a worker thread when the reply arrives, and asyncState comes back as the
            ' AsyncState of the IAsyncResult.
            Return Me.BeginInvoke("mDeleteBasePackaging", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteBasePackaging(ByVal asyncResult As System.IAsyncResult) As DeleteBasePackaging_Response
            ' asyncResult must be the one returned by BeginmDeleteBasePackaging. EndInvoke blocks
            ' if the reply has not arrived yet and rethrows here any fault or transport error
            ' raised in between.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBasePackaging_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteBasePackagingAsync(ByVal iRequest As DeleteBasePackaging_Request)
            ' Passing Nothing as userState means handlers of mDeleteBasePackagingCompleted see
            ' UserState as Nothing and cannot tell this call apart from others by its state.
            Me.mDeleteBasePackagingAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteBasePackagingAsync(ByVal iRequest As DeleteBasePackaging_Request, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later calls
            ' on this client instance reuse one SendOrPostCallback instead of allocating a new one
            ' each time.
            If (Me.mDeleteBasePackagingOperationCompleted Is Nothing) Then
                Me.mDeleteBasePackagingOperationCompleted = AddressOf Me.OnmDeleteBasePackagingOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply or an error arrives, the cached
            ' callback runs OnmDeleteBasePackagingOperationCompleted, which raises
            ' mDeleteBasePackagingCompleted with userState passed back unchanged.
            Me.InvokeAsync("mDeleteBasePackaging", New Object() {iRequest}, Me.mDeleteBasePackagingOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBasePackagingOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteBasePackagingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteBasePackagingCompleted(Me, New mDeleteBasePackagingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseRelation", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseRelation(ByVal iRequest As DeleteBaseRelation_Request) As DeleteBaseRelation_Response
            ' Because SoapHeaderAttribute names SessionValue, the framework reads that member of
            ' this instance when it writes the request and places it in the SOAP header, next to
            ' iRequest in the body.
            Dim results() As Object = Me.Invoke("mDeleteBaseRelation", New Object() {iRequest})
            ' The element is already deserialized as DeleteBaseRelation_Response from the declared
            ' return type, so this is a plain cast; an element of any other type would raise
            ' InvalidCastException.
            Return CType(results(0),DeleteBaseRelation_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteBaseRelation(ByVal iRequest As DeleteBaseRelation_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin/End calls go through neither the Completed event nor the cached callback. The
            ' caller owns the IAsyncResult and pairs it with EndmDeleteBaseRelation to get the
            ' response.
            Return Me.BeginInvoke("mDeleteBaseRelation", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteBaseRelation(ByVal asyncResult As System.IAsyncResult) As DeleteBaseRelation_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseRelation_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteBaseRelationAsync(ByVal iRequest As DeleteBaseRelation_Request)
            Me.mDeleteBaseRelationAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteBaseRelationAsync(ByVal iRequest As DeleteBaseRelation_Request, ByVal userState As Object)
            If (Me.mDeleteBaseRelationOperationCompleted Is Nothing) Then
                Me.mDeleteBaseRelationOperationCompleted = AddressOf Me.OnmDeleteBaseRelationOperationCompleted
            End If
            ' When several calls are pending at once, each completion raises the event separately,
            ' and userState is what lets a handler match an event to the call that caused it.
            Me.InvokeAsync("mDeleteBaseRelation", New Object() {iRequest}, Me.mDeleteBaseRelationOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseRelationOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed by the time the reply arrives, the completion is dropped:
            ' no event is raised, and any error in invokeArgs surfaces nowhere.
            If (Not (Me.mDeleteBaseRelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built per completion, so handlers for different calls never
                ' share one.
                RaiseEvent mDeleteBaseRelationCompleted(Me, New mDeleteBaseRelationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseRelationAnimal", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseRelationAnimal(ByVal iRequest As DeleteBaseRelationAnimal_Request) As DeleteBaseRelationAnimal_Response
            ' With ParameterStyle Wrapped, the SOAP body holds an element named
            ' mDeleteBaseRelationAnimal in the request namespace, containing an iRequest element
            ' that holds the serialized DeleteBaseRelationAnimal_Request.
            Dim results() As Object = Me.Invoke("mDeleteBaseRelationAnimal", New Object() {iRequest})
            ' The response wrapper is unwrapped the same way, leaving one array element for the
            ' function's return value.
            Return CType(results(0),DeleteBaseRelationAnimal_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteBaseRelationAnimal(ByVal iRequest As DeleteBaseRelationAnimal_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is carried through untouched and is not read by the framework; the caller
            ' can use it to pass context to the callback.
            Return Me.BeginInvoke("mDeleteBaseRelationAnimal", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteBaseRelationAnimal(ByVal asyncResult As System.IAsyncResult) As DeleteBaseRelationAnimal_Response
            ' Called from inside the callback, EndInvoke does not block, since the callback fires
            ' only once the reply is complete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseRelationAnimal_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteBaseRelationAnimalAsync(ByVal iRequest As DeleteBaseRelationAnimal_Request)
            Me.mDeleteBaseRelationAnimalAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteBaseRelationAnimalAsync(ByVal iRequest As DeleteBaseRelationAnimal_Request, ByVal userState As Object)
            If (Me.mDeleteBaseRelationAnimalOperationCompleted Is Nothing) Then
                Me.mDeleteBaseRelationAnimalOperationCompleted = AddressOf Me.OnmDeleteBaseRelationAnimalOperationCompleted
            End If
            ' If this is started from a UI thread, the completion handler later runs back on that
            ' thread, so handlers may touch controls directly. From a console or service thread,
            ' it runs on a pool thread.
            Me.InvokeAsync("mDeleteBaseRelationAnimal", New Object() {iRequest}, Me.mDeleteBaseRelationAnimalOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseRelationAnimalOperationCompleted(ByVal arg As Object)
            ' The event is tested at completion time, not at call time, so a handler attached
            ' after InvokeAsync but before the reply still receives the result.
            If (Not (Me.mDeleteBaseRelationAnimalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteBaseRelationAnimalCompleted(Me, New mDeleteBaseRelationAnimalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseRelationHerd", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseRelationHerd(ByVal iRequest As DeleteBaseRelationHerd_Request) As DeleteBaseRelationHerd_Response
            ' If the service cannot be reached, Invoke throws a WebException rather than a
            ' SoapException. Neither is caught here, so both reach the caller.
            Dim results() As Object = Me.Invoke("mDeleteBaseRelationHerd", New Object() {iRequest})
            ' For a normal reply, results has Length 1 and results(0) is the
            ' DeleteBaseRelationHerd_Response.
            Return CType(results(0),DeleteBaseRelationHerd_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteBaseRelationHerd(ByVal iRequest As DeleteBaseRelationHerd_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteBaseRelationHerd", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteBaseRelationHerd(ByVal asyncResult As System.IAsyncResult) As DeleteBaseRelationHerd_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseRelationHerd_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteBaseRelationHerdAsync(ByVal iRequest As DeleteBaseRelationHerd_Request)
            Me.mDeleteBaseRelationHerdAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteBaseRelationHerdAsync(ByVal iRequest As DeleteBaseRelationHerd_Request, ByVal userState As Object)
            If (Me.mDeleteBaseRelationHerdOperationCompleted Is Nothing) Then
                Me.mDeleteBaseRelationHerdOperationCompleted = AddressOf Me.OnmDeleteBaseRelationHerdOperationCompleted
            End If
            ' A failure of the remote call does not throw from this method; it arrives later in
            ' the Error of the mDeleteBaseRelationHerdCompleted args.
            Me.InvokeAsync("mDeleteBaseRelationHerd", New Object() {iRequest}, Me.mDeleteBaseRelationHerdOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseRelationHerdOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteBaseRelationHerdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with this call's
                ' userState.
                RaiseEvent mDeleteBaseRelationHerdCompleted(Me, New mDeleteBaseRelationHerdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteExchTreatment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteExchTreatment(ByVal iRequest As DeleteExchTreatment_Request) As DeleteExchTreatment_Response
            ' This operation has no SoapHeaderAttribute, so unlike the others here, SessionValue
            ' is not sent with it and the request carries only the body.
            Dim results() As Object = Me.Invoke("mDeleteExchTreatment", New Object() {iRequest})
            Return CType(results(0),DeleteExchTreatment_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteExchTreatment(ByVal iRequest As DeleteExchTreatment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same header-less request as the blocking one, because the
            ' header rules come from the attributes on mDeleteExchTreatment, which the framework
            ' finds by this name.
            Return Me.BeginInvoke("mDeleteExchTreatment", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteExchTreatment(ByVal asyncResult As System.IAsyncResult) As DeleteExchTreatment_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteExchTreatment_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteExchTreatmentAsync(ByVal iRequest As DeleteExchTreatment_Request)
            Me.mDeleteExchTreatmentAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteExchTreatmentAsync(ByVal iRequest As DeleteExchTreatment_Request, ByVal userState As Object)
            If (Me.mDeleteExchTreatmentOperationCompleted Is Nothing) Then
                Me.mDeleteExchTreatmentOperationCompleted = AddressOf Me.OnmDeleteExchTreatmentOperationCompleted
            End If
            ' The async path also finds the method attributes through this name string, so the
            ' string and the method name have to stay in step for all three calling styles.
            Me.InvokeAsync("mDeleteExchTreatment", New Object() {iRequest}, Me.mDeleteExchTreatmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteExchTreatmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteExchTreatmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteExchTreatmentCompleted(Me, New mDeleteExchTreatmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteFdorArticleProductionType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteFdorArticleProductionType(ByVal iRequest As DeleteFdorArticleProductionType_Request) As DeleteFdorArticleProductionType_Response
            ' A caller sets SessionValue on the client and then calls. The header value and the
            ' iRequest body go out in the same SOAP message.
            Dim results() As Object = Me.Invoke("mDeleteFdorArticleProductionType", New Object() {iRequest})
            Return CType(results(0),DeleteFdorArticleProductionType_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteFdorArticleProductionType(ByVal iRequest As DeleteFdorArticleProductionType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteFdorArticleProductionType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteFdorArticleProductionType(ByVal asyncResult As System.IAsyncResult) As DeleteFdorArticleProductionType_Response
            ' Between Begin and End the client can start other calls; each IAsyncResult tracks
            ' only its own request and reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteFdorArticleProductionType_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteFdorArticleProductionTypeAsync(ByVal iRequest As DeleteFdorArticleProductionType_Request)
            Me.mDeleteFdorArticleProductionTypeAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteFdorArticleProductionTypeAsync(ByVal iRequest As DeleteFdorArticleProductionType_Request, ByVal userState As Object)
            If (Me.mDeleteFdorArticleProductionTypeOperationCompleted Is Nothing) Then
                Me.mDeleteFdorArticleProductionTypeOperationCompleted = AddressOf Me.OnmDeleteFdorArticleProductionTypeOperationCompleted
            End If
            ' userState passes through InvokeAsync untouched and reappears as UserState on the
            ' args built in OnmDeleteFdorArticleProductionTypeOperationCompleted.
            Me.InvokeAsync("mDeleteFdorArticleProductionType", New Object() {iRequest}, Me.mDeleteFdorArticleProductionTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteFdorArticleProductionTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteFdorArticleProductionTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteFdorArticleProductionTypeCompleted(Me, New mDeleteFdorArticleProductionTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteFdorDeliveryMoment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteFdorDeliveryMoment(ByVal iRequest As DeleteFdorDeliveryMoment_Request) As DeleteFdorDeliveryMoment_Response
            ' Trace: a DeleteFdorDeliveryMoment_Request goes in as element 0 of a one-element
            ' Object array, the reply comes back as a one-element array, and element 0 is cast to
            ' DeleteFdorDeliveryMoment_Response.
            Dim results() As Object = Me.Invoke("mDeleteFdorDeliveryMoment", New Object() {iRequest})
            Return CType(results(0),DeleteFdorDeliveryMoment_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteFdorDeliveryMoment(ByVal iRequest As DeleteFdorDeliveryMoment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteFdorDeliveryMoment", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteFdorDeliveryMoment(ByVal asyncResult As System.IAsyncResult) As DeleteFdorDeliveryMoment_Response
            ' EndInvoke returns the same kind of array as Invoke, so the End method indexes it the
            ' same way as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteFdorDeliveryMoment_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteFdorDeliveryMomentAsync(ByVal iRequest As DeleteFdorDeliveryMoment_Request)
            Me.mDeleteFdorDeliveryMomentAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteFdorDeliveryMomentAsync(ByVal iRequest As DeleteFdorDeliveryMoment_Request, ByVal userState As Object)
            If (Me.mDeleteFdorDeliveryMomentOperationCompleted Is Nothing) Then
                Me.mDeleteFdorDeliveryMomentOperationCompleted = AddressOf Me.OnmDeleteFdorDeliveryMomentOperationCompleted
            End If
            Me.InvokeAsync("mDeleteFdorDeliveryMoment", New Object() {iRequest}, Me.mDeleteFdorDeliveryMomentOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteFdorDeliveryMomentOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteFdorDeliveryMomentCompletedEvent) Is Nothing) Then
                ' Anything other than InvokeCompletedEventArgs would raise InvalidCastException
                ' inside the posted callback rather than in the caller's code.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteFdorDeliveryMomentCompleted(Me, New mDeleteFdorDeliveryMomentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteFdorRelationArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteFdorRelationArticle(ByVal iRequest As DeleteFdorRelationArticle_Request) As DeleteFdorRelationArticle_Response
            ' Blocks the calling thread for the whole round trip, bounded by the client's Timeout.
            ' With the default of 100000 milliseconds, a reply slower than 100 seconds ends in a
            ' WebException.
            Dim results() As Object = Me.Invoke("mDeleteFdorRelationArticle", New Object() {iRequest})
            Return CType(results(0),DeleteFdorRelationArticle_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteFdorRelationArticle(ByVal iRequest As DeleteFdorRelationArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteFdorRelationArticle", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteFdorRelationArticle(ByVal asyncResult As System.IAsyncResult) As DeleteFdorRelationArticle_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteFdorRelationArticle_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteFdorRelationArticleAsync(ByVal iRequest As DeleteFdorRelationArticle_Request)
            Me.mDeleteFdorRelationArticleAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteFdorRelationArticleAsync(ByVal iRequest As DeleteFdorRelationArticle_Request, ByVal userState As Object)
            If (Me.mDeleteFdorRelationArticleOperationCompleted Is Nothing) Then
                Me.mDeleteFdorRelationArticleOperationCompleted = AddressOf Me.OnmDeleteFdorRelationArticleOperationCompleted
            End If
            Me.InvokeAsync("mDeleteFdorRelationArticle", New Object() {iRequest}, Me.mDeleteFdorRelationArticleOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteFdorRelationArticleOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteFdorRelationArticleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteFdorRelationArticleCompleted(Me, New mDeleteFdorRelationArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteSlinChain", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteSlinChain(ByVal iRequest As DeleteSlinChain_Request) As DeleteSlinChain_Response
            ' A new Object array is built on each call, so no parameter array is shared between
            ' calls, even when they run on the same client.
            Dim results() As Object = Me.Invoke("mDeleteSlinChain", New Object() {iRequest})
            Return CType(results(0),DeleteSlinChain_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteSlinChain(ByVal iRequest As DeleteSlinChain_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteSlinChain", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteSlinChain(ByVal asyncResult As System.IAsyncResult) As DeleteSlinChain_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteSlinChain_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteSlinChainAsync(ByVal iRequest As DeleteSlinChain_Request)
            Me.mDeleteSlinChainAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteSlinChainAsync(ByVal iRequest As DeleteSlinChain_Request, ByVal userState As Object)
            If (Me.mDeleteSlinChainOperationCompleted Is Nothing) Then
                Me.mDeleteSlinChainOperationCompleted = AddressOf Me.OnmDeleteSlinChainOperationCompleted
            End If
            ' As with the other Async forms, the return here says only that the request was
            ' started, not that mDeleteSlinChain succeeded; the outcome comes through
            ' mDeleteSlinChainCompleted.
            Me.InvokeAsync("mDeleteSlinChain", New Object() {iRequest}, Me.mDeleteSlinChainOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteSlinChainOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteSlinChainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteSlinChainCompleted(Me, New mDeleteSlinChainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteSlinInvoice", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteSlinInvoice(ByVal iRequest As DeleteSlinInvoice_Request) As DeleteSlinInvoice_Response
            Dim results() As Object = Me.Invoke("mDeleteSlinInvoice", New Object() {iRequest})
            Return CType(results(0),DeleteSlinInvoice_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteSlinInvoice(ByVal iRequest As DeleteSlinInvoice_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteSlinInvoice", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteSlinInvoice(ByVal asyncResult As System.IAsyncResult) As DeleteSlinInvoice_Response
            ' Any error from the request started by BeginmDeleteSlinInvoice is thrown here rather
            ' than inside the callback, so the End call is where it has to be caught.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteSlinInvoice_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteSlinInvoiceAsync(ByVal iRequest As DeleteSlinInvoice_Request)
            Me.mDeleteSlinInvoiceAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteSlinInvoiceAsync(ByVal iRequest As DeleteSlinInvoice_Request, ByVal userState As Object)
            If (Me.mDeleteSlinInvoiceOperationCompleted Is Nothing) Then
                Me.mDeleteSlinInvoiceOperationCompleted = AddressOf Me.OnmDeleteSlinInvoiceOperationCompleted
            End If
            Me.InvokeAsync("mDeleteSlinInvoice", New Object() {iRequest}, Me.mDeleteSlinInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteSlinInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteSlinInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Results come from the same InvokeCompletedEventArgs, so handlers see a
                ' failure and the absent response together on one args object.
                RaiseEvent mDeleteSlinInvoiceCompleted(Me, New mDeleteSlinInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteSlinPaymethod", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteSlinPaymethod(ByVal iRequest As DeleteSlinPaymethod_Request) As DeleteSlinPaymethod_Response
            Dim results() As Object = Me.Invoke("mDeleteSlinPaymethod", New Object() {iRequest})
            Return CType(results(0),DeleteSlinPaymethod_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmDeleteSlinPaymethod(ByVal iRequest As DeleteSlinPaymethod_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteSlinPaymethod", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmDeleteSlinPaymethod(ByVal asyncResult As System.IAsyncResult) As DeleteSlinPaymethod_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteSlinPaymethod_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mDeleteSlinPaymethodAsync(ByVal iRequest As DeleteSlinPaymethod_Request)
            Me.mDeleteSlinPaymethodAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mDeleteSlinPaymethodAsync(ByVal iRequest As DeleteSlinPaymethod_Request, ByVal userState As Object)
            If (Me.mDeleteSlinPaymethodOperationCompleted Is Nothing) Then
                Me.mDeleteSlinPaymethodOperationCompleted = AddressOf Me.OnmDeleteSlinPaymethodOperationCompleted
            End If
            ' The delegate in mDeleteSlinPaymethodOperationCompleted is created once per client,
            ' on the first Async call, and then reused for every later call.
            Me.InvokeAsync("mDeleteSlinPaymethod", New Object() {iRequest}, Me.mDeleteSlinPaymethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteSlinPaymethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteSlinPaymethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On a UI thread, the event is raised inside the posted callback, so a
                ' long-running handler delays other completions queued to the same context.
                RaiseEvent mDeleteSlinPaymethodCompleted(Me, New mDeleteSlinPaymethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
