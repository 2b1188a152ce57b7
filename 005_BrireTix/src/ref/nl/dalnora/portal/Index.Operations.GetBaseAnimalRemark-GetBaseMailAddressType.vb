' Exposes a group of remote SOAP operations as methods of the Index client proxy, each in three
' calling styles. For every operation, the blocking method sends the request through Invoke and
' casts the first returned object to the matching response type. The Begin/End pair splits that
' same call into a start and a finish around an IAsyncResult. The Async overloads start the call
' through InvokeAsync and report back through a per-operation Completed event. Each operation
' keeps its own cached callback delegate and event, and each carries the SessionValue member of
' the class as a SOAP header, so whatever that member holds at call time travels with the request.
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
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalRemark", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalRemark(ByVal iRequest As GetBaseAnimalRemark_Request) As GetBaseAnimalRemark_Response
            ' Invoke finds the operation by matching this string to the method that carries the
            ' SoapDocumentMethodAttribute, so it must equal this function's own name exactly. With
            ' Wrapped and Literal the request goes out as one element named iRequest inside a
            ' wrapper named after the operation, so renaming the parameter changes the XML on the
            ' wire. A server fault surfaces here as a SoapException and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalRemark", New Object() {iRequest})
            ' Index 0 of the array holds the return value, and later slots would hold out
            ' parameters, which this operation has none of. CType throws InvalidCastException if
            ' the deserialized object is not a GetBaseAnimalRemark_Response, and it passes Nothing
            ' through unchanged.
            Return CType(results(0),GetBaseAnimalRemark_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseAnimalRemark(ByVal iRequest As GetBaseAnimalRemark_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking the caller. The returned IAsyncResult must
            ' later be handed to EndmGetBaseAnimalRemark, and callback, when not Nothing, is
            ' called once the response or a failure is available.
            Return Me.BeginInvoke("mGetBaseAnimalRemark", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseAnimalRemark(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalRemark_Response
            ' EndInvoke waits if the call is still running and rethrows any exception raised
            ' during it, so errors on the Begin path appear here rather than at
            ' BeginmGetBaseAnimalRemark.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same result slot and the same cast as the blocking method, so both paths
            ' yield identical response objects for identical replies.
            Return CType(results(0),GetBaseAnimalRemark_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalRemarkAsync(ByVal iRequest As GetBaseAnimalRemark_Request)
            ' Passing Nothing as userState means the completed event carries no caller token, so a
            ' caller that starts several of these at once cannot tell the results apart by
            ' UserState.
            Me.mGetBaseAnimalRemarkAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalRemarkAsync(ByVal iRequest As GetBaseAnimalRemark_Request, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a per-instance field, so
            ' later calls reuse the same SendOrPostCallback instead of allocating one each time.
            If (Me.mGetBaseAnimalRemarkOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalRemarkOperationCompleted = AddressOf Me.OnmGetBaseAnimalRemarkOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the stored delegate runs with
            ' an InvokeCompletedEventArgs and is posted through the synchronization context that
            ' was current when the call began, which lets a UI caller receive the event on its own
            ' thread.
            Me.InvokeAsync("mGetBaseAnimalRemark", New Object() {iRequest}, Me.mGetBaseAnimalRemarkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Serves as the completion target for every mGetBaseAnimalRemarkAsync call; arg is typed
        ''' Object because SendOrPostCallback requires that signature.
        ''' </summary>
        Private Sub OnmGetBaseAnimalRemarkOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing delegate, which is Nothing while no handler is attached.
            ' In that case the outcome, including any error it carries, is dropped without notice.
            If (Not (Me.mGetBaseAnimalRemarkCompletedEvent) Is Nothing) Then
                ' Results in these arguments is the same object array that Invoke returns on the
                ' blocking path, so slot 0 is again the response.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across unchanged, so a handler should
                ' check Error and Cancelled before reading the response.
                RaiseEvent mGetBaseAnimalRemarkCompleted(Me, New mGetBaseAnimalRemarkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalSlaughterColorGroups", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalSlaughterColorGroups(ByVal iRequest As GetBaseAnimalSlaughterColorGroup_Request) As GetBaseAnimalSlaughterColorGroup_Response
            ' The operation name here is plural while the request and response types use the
            ' singular ColorGroup. The string must follow the method name and the SOAPAction, not
            ' the type names.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalSlaughterColorGroups", New Object() {iRequest})
            ' If the reply deserializes to a different type, this cast throws InvalidCastException
            ' in the caller's thread instead of returning a partial object.
            Return CType(results(0),GetBaseAnimalSlaughterColorGroup_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseAnimalSlaughterColorGroups(ByVal iRequest As GetBaseAnimalSlaughterColorGroup_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is not sent to the server; it comes back through IAsyncResult.AsyncState,
            ' so the callback can tell which call finished.
            Return Me.BeginInvoke("mGetBaseAnimalSlaughterColorGroups", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseAnimalSlaughterColorGroups(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalSlaughterColorGroup_Response
            ' If the call has not yet completed, this blocks the calling thread, so calling it
            ' from inside the callback passed to Begin does not wait.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseAnimalSlaughterColorGroup_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterColorGroupsAsync(ByVal iRequest As GetBaseAnimalSlaughterColorGroup_Request)
            ' Forwards to the two-argument overload so that the callback wiring for this operation
            ' lives in one place.
            Me.mGetBaseAnimalSlaughterColorGroupsAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterColorGroupsAsync(ByVal iRequest As GetBaseAnimalSlaughterColorGroup_Request, ByVal userState As Object)
            ' The check-then-assign is not synchronized. Two threads racing here can each assign a
            ' delegate, but both point at the same handler, so either one serves.
            If (Me.mGetBaseAnimalSlaughterColorGroupsOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalSlaughterColorGroupsOperationCompleted = AddressOf Me.OnmGetBaseAnimalSlaughterColorGroupsOperationCompleted
            End If
            ' userState is the token that HttpWebClientProtocol.CancelAsync takes to cancel this
            ' particular call, and it returns as UserState in the completed event.
            Me.InvokeAsync("mGetBaseAnimalSlaughterColorGroups", New Object() {iRequest}, Me.mGetBaseAnimalSlaughterColorGroupsOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseAnimalSlaughterColorGroupsOperationCompleted(ByVal arg As Object)
            ' With no subscriber at completion time, nothing is raised, even when the call failed;
            ' a handler attached after the call finishes never sees that outcome.
            If (Not (Me.mGetBaseAnimalSlaughterColorGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this proxy as sender, so one handler shared by several
                ' proxies can tell which one completed.
                RaiseEvent mGetBaseAnimalSlaughterColorGroupsCompleted(Me, New mGetBaseAnimalSlaughterColorGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalSlaughterFat", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalSlaughterFat(ByVal iRequest As GetBaseAnimalSlaughterFat_Request) As GetBaseAnimalSlaughterFat_Response
            ' Uses the shared Invoke path. The SessionValue header and the request are serialized
            ' together in one SOAP envelope, so a change to the header member affects this call
            ' and every other operation in the class.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalSlaughterFat", New Object() {iRequest})
            ' If the service replies with an empty body element, CType passes Nothing through and
            ' the caller receives Nothing rather than an exception.
            Return CType(results(0),GetBaseAnimalSlaughterFat_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseAnimalSlaughterFat(ByVal iRequest As GetBaseAnimalSlaughterFat_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request object is captured in a new array at this point, but it is serialized
            ' later on the worker path, so changing iRequest after this call may or may not affect
            ' what is sent.
            Return Me.BeginInvoke("mGetBaseAnimalSlaughterFat", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseAnimalSlaughterFat(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalSlaughterFat_Response
            ' Each IAsyncResult from BeginmGetBaseAnimalSlaughterFat is meant to be ended here
            ' once, which is also where any fault from that call is rethrown.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseAnimalSlaughterFat_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterFatAsync(ByVal iRequest As GetBaseAnimalSlaughterFat_Request)
            Me.mGetBaseAnimalSlaughterFatAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterFatAsync(ByVal iRequest As GetBaseAnimalSlaughterFat_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalSlaughterFatOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance, so events raised later go
                ' out from the same proxy object that started the call.
                Me.mGetBaseAnimalSlaughterFatOperationCompleted = AddressOf Me.OnmGetBaseAnimalSlaughterFatOperationCompleted
            End If
            ' The operation name, the request array and the cached delegate here must all belong
            ' to the same operation. Pairing this name with another operation's delegate would
            ' raise the wrong Completed event.
            Me.InvokeAsync("mGetBaseAnimalSlaughterFat", New Object() {iRequest}, Me.mGetBaseAnimalSlaughterFatOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseAnimalSlaughterFatOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building the event arguments, so no argument object is
            ' allocated when nobody is listening.
            If (Not (Me.mGetBaseAnimalSlaughterFatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the call was stopped through CancelAsync with this call's
                ' userState; in that case there is no usable response in Results.
                RaiseEvent mGetBaseAnimalSlaughterFatCompleted(Me, New mGetBaseAnimalSlaughterFatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalSlaughterSeurop", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalSlaughterSeurop(ByVal iRequest As GetBaseAnimalSlaughterSeurop_Request) As GetBaseAnimalSlaughterSeurop_Response
            ' This operation follows the same wire layout as the others; only the action string
            ' and the wrapper element name differ.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalSlaughterSeurop", New Object() {iRequest})
            ' The response type name must match the type the serializer built for this operation's
            ' reply, or the cast fails at run time.
            Return CType(results(0),GetBaseAnimalSlaughterSeurop_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseAnimalSlaughterSeurop(ByVal iRequest As GetBaseAnimalSlaughterSeurop_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback may run on a thread-pool thread rather than the caller's thread, unlike
            ' the event-based overloads below.
            Return Me.BeginInvoke("mGetBaseAnimalSlaughterSeurop", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseAnimalSlaughterSeurop(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalSlaughterSeurop_Response
            ' Ending before the call has finished simply blocks, so the Begin/End pair can also be
            ' used as a deferred synchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseAnimalSlaughterSeurop_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterSeuropAsync(ByVal iRequest As GetBaseAnimalSlaughterSeurop_Request)
            ' Calls started through this overload cannot be targeted individually by CancelAsync,
            ' because they carry no distinct userState.
            Me.mGetBaseAnimalSlaughterSeuropAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterSeuropAsync(ByVal iRequest As GetBaseAnimalSlaughterSeurop_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalSlaughterSeuropOperationCompleted Is Nothing) Then
                ' The cached delegate is shared by every outstanding
                ' mGetBaseAnimalSlaughterSeuropAsync call on this instance; each outcome is told
                ' apart only by the arguments passed to it.
                Me.mGetBaseAnimalSlaughterSeuropOperationCompleted = AddressOf Me.OnmGetBaseAnimalSlaughterSeuropOperationCompleted
            End If
            ' Argument order matters: the method name, the parameter array, the completion
            ' delegate and then the user token.
            Me.InvokeAsync("mGetBaseAnimalSlaughterSeurop", New Object() {iRequest}, Me.mGetBaseAnimalSlaughterSeuropOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseAnimalSlaughterSeuropOperationCompleted(ByVal arg As Object)
            ' Handlers attached between the start and the end of a call receive its completion,
            ' because subscribers are checked only here, at completion time.
            If (Not (Me.mGetBaseAnimalSlaughterSeuropCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new event-argument object is built for each completion, so handlers may keep
                ' it without it being overwritten by a later call.
                RaiseEvent mGetBaseAnimalSlaughterSeuropCompleted(Me, New mGetBaseAnimalSlaughterSeuropCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalSlaughterType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalSlaughterType(ByVal iRequest As GetBaseAnimalSlaughterType_Request) As GetBaseAnimalSlaughterType_Response
            ' Like the other blocking methods, this holds the calling thread for the full network
            ' round trip and respects the proxy's Timeout setting.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalSlaughterType", New Object() {iRequest})
            ' Cast failures and server faults both reach the caller as exceptions; nothing here
            ' catches them.
            Return CType(results(0),GetBaseAnimalSlaughterType_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseAnimalSlaughterType(ByVal iRequest As GetBaseAnimalSlaughterType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately; network errors discovered during the call are held until
            ' EndmGetBaseAnimalSlaughterType is called.
            Return Me.BeginInvoke("mGetBaseAnimalSlaughterType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseAnimalSlaughterType(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalSlaughterType_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseAnimalSlaughterType_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterTypeAsync(ByVal iRequest As GetBaseAnimalSlaughterType_Request)
            ' Equivalent to calling the two-argument overload with Nothing for userState.
            Me.mGetBaseAnimalSlaughterTypeAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseAnimalSlaughterTypeAsync(ByVal iRequest As GetBaseAnimalSlaughterType_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalSlaughterTypeOperationCompleted Is Nothing) Then
                ' The delegate is assigned once per proxy instance and never cleared, so the
                ' handler stays wired for the lifetime of the object.
                Me.mGetBaseAnimalSlaughterTypeOperationCompleted = AddressOf Me.OnmGetBaseAnimalSlaughterTypeOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseAnimalSlaughterType", New Object() {iRequest}, Me.mGetBaseAnimalSlaughterTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseAnimalSlaughterTypeOperationCompleted(ByVal arg As Object)
            ' A Nothing backing delegate means no handler was added with AddHandler or a Handles
            ' clause.
            If (Not (Me.mGetBaseAnimalSlaughterTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The argument class receives the raw Results array, so the typed response is read
                ' out of its first slot by that class rather than here.
                RaiseEvent mGetBaseAnimalSlaughterTypeCompleted(Me, New mGetBaseAnimalSlaughterTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseArticle(ByVal iRequest As GetBaseArticle_Request) As GetBaseArticle_Response
            ' mGetBaseArticle is the plain article lookup; the other Article operations in this
            ' class use separate actions and separate request and response types.
            Dim results() As Object = Me.Invoke("mGetBaseArticle", New Object() {iRequest})
            Return CType(results(0),GetBaseArticle_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseArticle(ByVal iRequest As GetBaseArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is wrapped in a one-element array, matching the single iRequest
            ' parameter that the SOAP method declares.
            Return Me.BeginInvoke("mGetBaseArticle", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseArticle(ByVal asyncResult As System.IAsyncResult) As GetBaseArticle_Response
            ' EndInvoke returns the same array shape as Invoke, so slot 0 again holds the
            ' response.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseArticle_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseArticleAsync(ByVal iRequest As GetBaseArticle_Request)
            ' Starts the call with no user token; results arrive only through
            ' mGetBaseArticleCompleted.
            Me.mGetBaseArticleAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseArticleAsync(ByVal iRequest As GetBaseArticle_Request, ByVal userState As Object)
            If (Me.mGetBaseArticleOperationCompleted Is Nothing) Then
                ' Storing the delegate avoids creating a fresh delegate on every call to
                ' mGetBaseArticleAsync.
                Me.mGetBaseArticleOperationCompleted = AddressOf Me.OnmGetBaseArticleOperationCompleted
            End If
            ' Nothing is sent until InvokeAsync starts the request, and the method returns before
            ' any reply exists.
            Me.InvokeAsync("mGetBaseArticle", New Object() {iRequest}, Me.mGetBaseArticleOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseArticleOperationCompleted(ByVal arg As Object)
            ' Event subscribers run in the order they were added and can throw; such an exception
            ' would propagate out of this completion handler.
            If (Not (Me.mGetBaseArticleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseArticleCompleted(Me, New mGetBaseArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseArticleContentType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseArticleContentType(ByVal iRequest As GetBaseArticleContentType_Request) As GetBaseArticleContentType_Response
            ' The action string ends in the operation name, and RequestNamespace and
            ' ResponseNamespace are shared by every operation in this file.
            Dim results() As Object = Me.Invoke("mGetBaseArticleContentType", New Object() {iRequest})
            Return CType(results(0),GetBaseArticleContentType_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseArticleContentType(ByVal iRequest As GetBaseArticleContentType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState travels only inside this process and is never included in the SOAP
            ' message.
            Return Me.BeginInvoke("mGetBaseArticleContentType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseArticleContentType(ByVal asyncResult As System.IAsyncResult) As GetBaseArticleContentType_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseArticleContentType_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseArticleContentTypeAsync(ByVal iRequest As GetBaseArticleContentType_Request)
            ' Forwards with Nothing so both overloads raise the same
            ' mGetBaseArticleContentTypeCompleted event.
            Me.mGetBaseArticleContentTypeAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseArticleContentTypeAsync(ByVal iRequest As GetBaseArticleContentType_Request, ByVal userState As Object)
            ' On the first asynchronous call of this operation the field is still Nothing, so the
            ' delegate is created here; every later call skips the assignment.
            If (Me.mGetBaseArticleContentTypeOperationCompleted Is Nothing) Then
                Me.mGetBaseArticleContentTypeOperationCompleted = AddressOf Me.OnmGetBaseArticleContentTypeOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseArticleContentType", New Object() {iRequest}, Me.mGetBaseArticleContentTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseArticleContentTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseArticleContentTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the proxy as sender and a typed argument object that also
                ' carries the error, the cancellation flag and the user token.
                RaiseEvent mGetBaseArticleContentTypeCompleted(Me, New mGetBaseArticleContentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseArticleGroup", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseArticleGroup(ByVal iRequest As GetBaseArticleGroup_Request) As GetBaseArticleGroup_Response
            ' A failure to reach the endpoint set on the proxy surfaces here as an exception from
            ' Invoke, before any cast is attempted.
            Dim results() As Object = Me.Invoke("mGetBaseArticleGroup", New Object() {iRequest})
            Return CType(results(0),GetBaseArticleGroup_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseArticleGroup(ByVal iRequest As GetBaseArticleGroup_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult also serves as the wait handle source for callers that
            ' poll or block on completion.
            Return Me.BeginInvoke("mGetBaseArticleGroup", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseArticleGroup(ByVal asyncResult As System.IAsyncResult) As GetBaseArticleGroup_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseArticleGroup_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseArticleGroupAsync(ByVal iRequest As GetBaseArticleGroup_Request)
            ' Callers that need to cancel or correlate an individual call should use the overload
            ' that takes userState.
            Me.mGetBaseArticleGroupAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseArticleGroupAsync(ByVal iRequest As GetBaseArticleGroup_Request, ByVal userState As Object)
            If (Me.mGetBaseArticleGroupOperationCompleted Is Nothing) Then
                Me.mGetBaseArticleGroupOperationCompleted = AddressOf Me.OnmGetBaseArticleGroupOperationCompleted
            End If
            ' Sharing one delegate across calls is sound because all the per-call data travels in
            ' the argument passed to it, not in fields.
            Me.InvokeAsync("mGetBaseArticleGroup", New Object() {iRequest}, Me.mGetBaseArticleGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseArticleGroupOperationCompleted(ByVal arg As Object)
            ' Errors of unobserved calls are lost here, so callers relying on failure reports must
            ' subscribe before starting the call.
            If (Not (Me.mGetBaseArticleGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseArticleGroupCompleted(Me, New mGetBaseArticleGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseCountry", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseCountry(ByVal iRequest As GetBaseCountry_Request) As GetBaseCountry_Response
            ' Every operation here sends SessionValue as a header, so an unset or stale session
            ' value goes out with this lookup too.
            Dim results() As Object = Me.Invoke("mGetBaseCountry", New Object() {iRequest})
            Return CType(results(0),GetBaseCountry_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseCountry(ByVal iRequest As GetBaseCountry_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the country lookup; the callback runs after completion, and
            ' EndmGetBaseCountry must still be called to get the result or the error.
            Return Me.BeginInvoke("mGetBaseCountry", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseCountry(ByVal asyncResult As System.IAsyncResult) As GetBaseCountry_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseCountry_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseCountryAsync(ByVal iRequest As GetBaseCountry_Request)
            ' The one-argument form exists so callers that do not track userState need not pass
            ' Nothing themselves.
            Me.mGetBaseCountryAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseCountryAsync(ByVal iRequest As GetBaseCountry_Request, ByVal userState As Object)
            If (Me.mGetBaseCountryOperationCompleted Is Nothing) Then
                Me.mGetBaseCountryOperationCompleted = AddressOf Me.OnmGetBaseCountryOperationCompleted
            End If
            ' The completion is routed back to OnmGetBaseCountryOperationCompleted through the
            ' cached delegate, not through a callback the caller supplies.
            Me.InvokeAsync("mGetBaseCountry", New Object() {iRequest}, Me.mGetBaseCountryOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseCountryOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseCountryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseCountryCompleted(Me, New mGetBaseCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseLanguage", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseLanguage(ByVal iRequest As GetBaseLanguage_Request) As GetBaseLanguage_Response
            ' The blocking form suits callers that need the language list before continuing; the
            ' response comes straight from slot 0 of the result array.
            Dim results() As Object = Me.Invoke("mGetBaseLanguage", New Object() {iRequest})
            Return CType(results(0),GetBaseLanguage_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseLanguage(ByVal iRequest As GetBaseLanguage_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke and Invoke share one request layout, so switching a caller between them
            ' does not change the message sent.
            Return Me.BeginInvoke("mGetBaseLanguage", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseLanguage(ByVal asyncResult As System.IAsyncResult) As GetBaseLanguage_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseLanguage_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseLanguageAsync(ByVal iRequest As GetBaseLanguage_Request)
            Me.mGetBaseLanguageAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseLanguageAsync(ByVal iRequest As GetBaseLanguage_Request, ByVal userState As Object)
            ' The field check prevents a new delegate from being created on each call, but any
            ' delegate pointing at this handler would behave the same.
            If (Me.mGetBaseLanguageOperationCompleted Is Nothing) Then
                Me.mGetBaseLanguageOperationCompleted = AddressOf Me.OnmGetBaseLanguageOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseLanguage", New Object() {iRequest}, Me.mGetBaseLanguageOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseLanguageOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completed language lookup is discarded, even on
            ' success.
            If (Not (Me.mGetBaseLanguageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseLanguageCompleted(Me, New mGetBaseLanguageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseMailAddressType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseMailAddressType(ByVal iRequest As GetBaseMailAddressType_Request) As GetBaseMailAddressType_Response
            ' This is the last operation in the file; like the rest, it depends on the method
            ' name, the action string and the type names agreeing, and a rename in one place
            ' breaks the call at run time rather than at compile time.
            Dim results() As Object = Me.Invoke("mGetBaseMailAddressType", New Object() {iRequest})
            Return CType(results(0),GetBaseMailAddressType_Response)
        End Function
        
        '''<remarks/>
        Public Function BeginmGetBaseMailAddressType(ByVal iRequest As GetBaseMailAddressType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is returned unchanged in the IAsyncResult for the caller's callback to
            ' read.
            Return Me.BeginInvoke("mGetBaseMailAddressType", New Object() {iRequest}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmGetBaseMailAddressType(ByVal asyncResult As System.IAsyncResult) As GetBaseMailAddressType_Response
            ' Rethrows here any SoapException or WebException that occurred while the asynchronous
            ' call was running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBaseMailAddressType_Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mGetBaseMailAddressTypeAsync(ByVal iRequest As GetBaseMailAddressType_Request)
            ' Forwards to the userState overload with Nothing, keeping the behaviour of both
            ' overloads identical apart from the token.
            Me.mGetBaseMailAddressTypeAsync(iRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mGetBaseMailAddressTypeAsync(ByVal iRequest As GetBaseMailAddressType_Request, ByVal userState As Object)
            If (Me.mGetBaseMailAddressTypeOperationCompleted Is Nothing) Then
                Me.mGetBaseMailAddressTypeOperationCompleted = AddressOf Me.OnmGetBaseMailAddressTypeOperationCompleted
            End If
            ' Only this string decides which server operation runs. Pairing it with a request of
            ' another operation's type would fail when the request is serialized, not at compile
            ' time.
            Me.InvokeAsync("mGetBaseMailAddressType", New Object() {iRequest}, Me.mGetBaseMailAddressTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmGetBaseMailAddressTypeOperationCompleted(ByVal arg As Object)
            ' Like the other handlers, this one raises nothing while no one is subscribed.
            If (Not (Me.mGetBaseMailAddressTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new argument object is built from the InvokeCompletedEventArgs fields in the
                ' same order as for every other operation here: results, error, cancelled flag and
                ' then user state.
                RaiseEvent mGetBaseMailAddressTypeCompleted(Me, New mGetBaseMailAddressTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
