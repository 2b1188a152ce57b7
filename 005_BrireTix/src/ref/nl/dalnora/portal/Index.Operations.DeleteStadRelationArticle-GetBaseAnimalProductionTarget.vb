' Client-side proxy calls for ten remote SOAP operations. Each operation takes one request object
' and returns one response object, and each is sent as a document/literal wrapped message that
' carries the header held in the member named SessionValue. Every operation can be called three
' ways, all routed through the inherited protocol: a blocking call through Invoke, a Begin/End
' pair through BeginInvoke and EndInvoke, and an event-based Async overload through InvokeAsync.
' The event path keeps per-operation state on the instance: a completion delegate that is created
' once and then reused, and the event's backing field, which the private completion handler checks
' before raising the operation's event. Every path sends the request as a one-element argument
' array and reads the response from the first slot of the returned array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal

    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Blocking call for the delete operation. The SoapHeader attribute serializes the value of
        ''' the member named SessionValue into the SOAP header of this request. The document-method
        ''' attribute fixes the SOAPAction and wraps the parameter in an element named after the
        ''' method. Renaming the method or the iRequest parameter therefore changes the XML on the
        ''' wire, and the new XML must still match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteStadRelationArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteStadRelationArticle(ByVal iRequest As DeleteStadRelationArticle_Request) As DeleteStadRelationArticle_Response
            ' Invoke blocks until the reply arrives. It returns the method's return value followed
            ' by any ByRef values, so with a single ByVal parameter the array holds just the
            ' response. A SOAP fault surfaces here as a SoapException and transport failures as a
            ' WebException, so the cast below never runs for a failed call.
            Dim results() As Object = Me.Invoke("mDeleteStadRelationArticle", New Object() {iRequest})
            ' Slot 0 is the deserialized return element. For example, a successful delete yields
            ' an array of length 1 whose only element is a DeleteStadRelationArticle_Response; any
            ' other type there makes CType throw InvalidCastException.
            Return CType(results(0), DeleteStadRelationArticle_Response)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking. Keep the returned IAsyncResult, because it
        ''' must be passed to EndmDeleteStadRelationArticle; callback fires when the reply is ready,
        ''' and asyncState reaches it unchanged through IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginmDeleteStadRelationArticle(ByVal iRequest As DeleteStadRelationArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same method-name string as the blocking call, so both paths read the same
            ' SOAP attributes and serialization metadata.
            Return Me.BeginInvoke("mDeleteStadRelationArticle", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must be called once for each IAsyncResult from the matching Begin method. It blocks if
        ''' the exchange is still running, and any fault or transport error from the call is
        ''' rethrown here, not in Begin.
        ''' </summary>
        Public Function EndmDeleteStadRelationArticle(ByVal asyncResult As System.IAsyncResult) As DeleteStadRelationArticle_Response
            ' The array has the same layout as the one from Invoke, so the response is again at
            ' index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), DeleteStadRelationArticle_Response)
        End Function

        ''' <summary>
        ''' Overload without user state. The result comes back only through the
        ''' mDeleteStadRelationArticleCompleted event, whose args carry Nothing as UserState.
        ''' </summary>
        Public Overloads Sub mDeleteStadRelationArticleAsync(ByVal iRequest As DeleteStadRelationArticle_Request)
            Me.mDeleteStadRelationArticleAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based start. userState is returned in the completed event's args, which lets a
        ''' caller with several calls in flight match each result to its request.
        ''' </summary>
        Public Overloads Sub mDeleteStadRelationArticleAsync(ByVal iRequest As DeleteStadRelationArticle_Request, ByVal userState As Object)
            ' The completion delegate is built on the first event-based call and stored. Every
            ' later call of this operation reuses that same delegate instead of allocating a new
            ' one.
            If (Me.mDeleteStadRelationArticleOperationCompleted Is Nothing) Then
                Me.mDeleteStadRelationArticleOperationCompleted = AddressOf Me.OnmDeleteStadRelationArticleOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, the protocol posts the stored
            ' delegate through the synchronization context captured by this call, so in a UI
            ' application the completion handler runs on the thread that started the call.
            Me.InvokeAsync("mDeleteStadRelationArticle", New Object() {iRequest}, Me.mDeleteStadRelationArticleOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the event-based path. Its argument is the
        ''' InvokeCompletedEventArgs that the protocol built, holding the result array, any
        ''' exception, the cancel flag and the user state.
        ''' </summary>
        Private Sub OnmDeleteStadRelationArticleOperationCompleted(ByVal arg As Object)
            ' mDeleteStadRelationArticleCompletedEvent is the backing field that Visual Basic
            ' creates for the event. It is Nothing while no handler is attached, and in that case
            ' the outcome, including any error, is dropped without notice.
            If (Not (Me.mDeleteStadRelationArticleCompletedEvent) Is Nothing) Then
                ' The delegate receives its state typed as Object, so it must be narrowed before
                ' its four properties can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on in that order. The handler
                ' therefore sees exactly what the protocol reported, including a failed or
                ' cancelled call.
                RaiseEvent mDeleteStadRelationArticleCompleted(Me, New mDeleteStadRelationArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the address-type lookup. It carries the same session header,
        ''' namespaces and wrapped literal encoding as the delete call; only the action name and the
        ''' request and response types differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAddressType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAddressType(ByVal iRequest As GetBaseAddressType_Request) As GetBaseAddressType_Response
            ' The string must equal this method's name, because the protocol uses it to find the
            ' method and its SOAP attributes by reflection. A typo would fail only at run time,
            ' not at compile time.
            Dim results() As Object = Me.Invoke("mGetBaseAddressType", New Object() {iRequest})
            ' A one-element array is expected here, with the GetBaseAddressType_Response at index
            ' 0.
            Return CType(results(0), GetBaseAddressType_Response)
        End Function

        ''' <summary>
        ''' Non-blocking start of the address-type call. Pair it with EndmGetBaseAddressType and the
        ''' IAsyncResult it returns.
        ''' </summary>
        Public Function BeginmGetBaseAddressType(ByVal iRequest As GetBaseAddressType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAddressType", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Passing an IAsyncResult that came from a different Begin method would yield that
        ''' operation's response, and the CType below would then throw InvalidCastException.
        ''' </summary>
        Public Function EndmGetBaseAddressType(ByVal asyncResult As System.IAsyncResult) As GetBaseAddressType_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAddressType_Response)
        End Function

        ''' <summary>
        ''' Starts the address-type call with Nothing as user state.
        ''' </summary>
        Public Overloads Sub mGetBaseAddressTypeAsync(ByVal iRequest As GetBaseAddressType_Request)
            Me.mGetBaseAddressTypeAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetBaseAddressTypeAsync(ByVal iRequest As GetBaseAddressType_Request, ByVal userState As Object)
            ' The delegate field is checked for Nothing so it is created once for the lifetime of
            ' this proxy instance.
            If (Me.mGetBaseAddressTypeOperationCompleted Is Nothing) Then
                Me.mGetBaseAddressTypeOperationCompleted = AddressOf Me.OnmGetBaseAddressTypeOperationCompleted
            End If
            ' Returns without waiting; the outcome arrives later through
            ' OnmGetBaseAddressTypeOperationCompleted.
            Me.InvokeAsync("mGetBaseAddressType", New Object() {iRequest}, Me.mGetBaseAddressTypeOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAddressTypeOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to mGetBaseAddressTypeCompleted, nothing is raised and
            ' the reply is discarded.
            If (Not (Me.mGetBaseAddressTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object wraps the protocol's results unchanged, so subscribers get
                ' the same error and cancel information that the protocol reported.
                RaiseEvent mGetBaseAddressTypeCompleted(Me, New mGetBaseAddressTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-breed lookup, with the same header and wrapped encoding as
        ''' the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalBreed", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalBreed(ByVal iRequest As GetBaseAnimalBreed_Request) As GetBaseAnimalBreed_Response
            ' A new argument array is built for each call. Its order must match the parameter
            ' order of this method, which here is just iRequest.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalBreed", New Object() {iRequest})
            ' The cast unwraps the single return value into GetBaseAnimalBreed_Response.
            Return CType(results(0), GetBaseAnimalBreed_Response)
        End Function

        ''' <summary>
        ''' Begin half of the breed call. With the usual HTTP transport the callback may run on a
        ''' thread-pool thread, so it should not touch UI objects directly.
        ''' </summary>
        Public Function BeginmGetBaseAnimalBreed(ByVal iRequest As GetBaseAnimalBreed_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalBreed", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Collects the breed result and rethrows any error raised while the request was in flight.
        ''' </summary>
        Public Function EndmGetBaseAnimalBreed(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalBreed_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalBreed_Response)
        End Function

        ''' <summary>
        ''' User-state-free overload that forwards to the two-argument version.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalBreedAsync(ByVal iRequest As GetBaseAnimalBreed_Request)
            Me.mGetBaseAnimalBreedAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based breed call. Completion is reported through mGetBaseAnimalBreedCompleted on
        ''' the context captured here.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalBreedAsync(ByVal iRequest As GetBaseAnimalBreed_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalBreedOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalBreedOperationCompleted = AddressOf Me.OnmGetBaseAnimalBreedOperationCompleted
            End If
            ' Passes the stored delegate so the protocol knows which handler turns this
            ' operation's result into its event.
            Me.InvokeAsync("mGetBaseAnimalBreed", New Object() {iRequest}, Me.mGetBaseAnimalBreedOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalBreedOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so the args object is built only when at least one
            ' handler is attached.
            If (Not (Me.mGetBaseAnimalBreedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalBreedCompleted(Me, New mGetBaseAnimalBreedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-classification lookup, following the same pattern as the
        ''' calls above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalClassification", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalClassification(ByVal iRequest As GetBaseAnimalClassification_Request) As GetBaseAnimalClassification_Response
            ' Sends the request and waits. Errors propagate as exceptions to the caller of
            ' mGetBaseAnimalClassification.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalClassification", New Object() {iRequest})
            ' Index 0 is the only slot, since the method has no ByRef parameters.
            Return CType(results(0), GetBaseAnimalClassification_Response)
        End Function

        ''' <summary>
        ''' Non-blocking classification call. The caller owns the returned IAsyncResult and must
        ''' finish it with EndmGetBaseAnimalClassification.
        ''' </summary>
        Public Function BeginmGetBaseAnimalClassification(ByVal iRequest As GetBaseAnimalClassification_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalClassification", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the classification exchange ends, then returns its typed response.
        ''' </summary>
        Public Function EndmGetBaseAnimalClassification(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalClassification_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalClassification_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalClassificationAsync(ByVal iRequest As GetBaseAnimalClassification_Request)
            Me.mGetBaseAnimalClassificationAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based classification call. The same userState value comes back in the event args,
        ''' which correlates overlapping requests.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalClassificationAsync(ByVal iRequest As GetBaseAnimalClassification_Request, ByVal userState As Object)
            ' Lazy setup of the shared completion delegate for this operation only; each operation
            ' keeps its own field.
            If (Me.mGetBaseAnimalClassificationOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalClassificationOperationCompleted = AddressOf Me.OnmGetBaseAnimalClassificationOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseAnimalClassification", New Object() {iRequest}, Me.mGetBaseAnimalClassificationOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalClassificationOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the result of the classification call goes nowhere.
            If (Not (Me.mGetBaseAnimalClassificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalClassificationCompleted(Me, New mGetBaseAnimalClassificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-gender lookup, carrying the SessionValue header like every
        ''' other call here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalGender", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalGender(ByVal iRequest As GetBaseAnimalGender_Request) As GetBaseAnimalGender_Response
            ' Invoke serializes iRequest as the single child of the wrapper element and blocks for
            ' the reply.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalGender", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalGender_Response)
        End Function

        ''' <summary>
        ''' Begin half of the gender call. Its asyncState is unrelated to the userState of the
        ''' event-based overloads, which travels by a different path.
        ''' </summary>
        Public Function BeginmGetBaseAnimalGender(ByVal iRequest As GetBaseAnimalGender_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalGender", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes a gender call started by BeginmGetBaseAnimalGender and rethrows its error, if
        ''' any.
        ''' </summary>
        Public Function EndmGetBaseAnimalGender(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalGender_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalGender_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalGenderAsync(ByVal iRequest As GetBaseAnimalGender_Request)
            Me.mGetBaseAnimalGenderAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based gender call, reported through mGetBaseAnimalGenderCompleted.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalGenderAsync(ByVal iRequest As GetBaseAnimalGender_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalGenderOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalGenderOperationCompleted = AddressOf Me.OnmGetBaseAnimalGenderOperationCompleted
            End If
            ' The protocol reports success, failure and cancellation all through this same
            ' delegate, so exactly one path leads back to the event.
            Me.InvokeAsync("mGetBaseAnimalGender", New Object() {iRequest}, Me.mGetBaseAnimalGenderOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalGenderOperationCompleted(ByVal arg As Object)
            ' The backing field is read once. If it is Nothing, the cast and the event raise below
            ' are both skipped.
            If (Not (Me.mGetBaseAnimalGenderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalGenderCompleted(Me, New mGetBaseAnimalGenderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-group lookup, using the same attributes as the other calls
        ''' apart from the action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalGroup", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalGroup(ByVal iRequest As GetBaseAnimalGroup_Request) As GetBaseAnimalGroup_Response
            ' Blocks for the group reply; a fault from the service surfaces as SoapException.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalGroup", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalGroup_Response)
        End Function

        Public Function BeginmGetBaseAnimalGroup(ByVal iRequest As GetBaseAnimalGroup_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalGroup", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a group call. For example, EndmGetBaseAnimalGroup(ar) on a successful call
        ''' returns the array slot 0 cast to GetBaseAnimalGroup_Response.
        ''' </summary>
        Public Function EndmGetBaseAnimalGroup(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalGroup_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalGroup_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalGroupAsync(ByVal iRequest As GetBaseAnimalGroup_Request)
            Me.mGetBaseAnimalGroupAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based group call. For example, mGetBaseAnimalGroupAsync(req, 7) leads to an event
        ''' whose UserState is 7 and whose results hold the response at index 0 when the call
        ''' succeeds.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalGroupAsync(ByVal iRequest As GetBaseAnimalGroup_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalGroupOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalGroupOperationCompleted = AddressOf Me.OnmGetBaseAnimalGroupOperationCompleted
            End If
            ' Hands the request, the shared delegate and the caller's state to the protocol in one
            ' step.
            Me.InvokeAsync("mGetBaseAnimalGroup", New Object() {iRequest}, Me.mGetBaseAnimalGroupOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseAnimalGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at the start of the call, so handlers on a UI
                ' thread may update controls directly.
                RaiseEvent mGetBaseAnimalGroupCompleted(Me, New mGetBaseAnimalGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-haircolor lookup, with the same wrapped literal encoding as
        ''' the rest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalHaircolor", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalHaircolor(ByVal iRequest As GetBaseAnimalHaircolor_Request) As GetBaseAnimalHaircolor_Response
            ' Blocks for the haircolor reply; the method name string must stay in step with the
            ' method's own name.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalHaircolor", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalHaircolor_Response)
        End Function

        ''' <summary>
        ''' Non-blocking haircolor call, to be finished with EndmGetBaseAnimalHaircolor.
        ''' </summary>
        Public Function BeginmGetBaseAnimalHaircolor(ByVal iRequest As GetBaseAnimalHaircolor_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalHaircolor", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any failure and returns the typed haircolor response.
        ''' </summary>
        Public Function EndmGetBaseAnimalHaircolor(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalHaircolor_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalHaircolor_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalHaircolorAsync(ByVal iRequest As GetBaseAnimalHaircolor_Request)
            Me.mGetBaseAnimalHaircolorAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based haircolor call; its result reaches subscribers of
        ''' mGetBaseAnimalHaircolorCompleted.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalHaircolorAsync(ByVal iRequest As GetBaseAnimalHaircolor_Request, ByVal userState As Object)
            ' The delegate is created once and then reused by every later haircolor call on this
            ' proxy.
            If (Me.mGetBaseAnimalHaircolorOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalHaircolorOperationCompleted = AddressOf Me.OnmGetBaseAnimalHaircolorOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseAnimalHaircolor", New Object() {iRequest}, Me.mGetBaseAnimalHaircolorOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalHaircolorOperationCompleted(ByVal arg As Object)
            ' No handler means no event, so an error from this call would go unseen.
            If (Not (Me.mGetBaseAnimalHaircolorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalHaircolorCompleted(Me, New mGetBaseAnimalHaircolorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-health-problem lookup, built the same way as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalHealthProblem", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalHealthProblem(ByVal iRequest As GetBaseAnimalHealthProblem_Request) As GetBaseAnimalHealthProblem_Response
            ' Sends the health-problem request and waits for a reply or an exception.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalHealthProblem", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalHealthProblem_Response)
        End Function

        ''' <summary>
        ''' Begin half of the health-problem call, paired with EndmGetBaseAnimalHealthProblem.
        ''' </summary>
        Public Function BeginmGetBaseAnimalHealthProblem(ByVal iRequest As GetBaseAnimalHealthProblem_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalHealthProblem", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the health-problem call to complete and returns its response at index 0.
        ''' </summary>
        Public Function EndmGetBaseAnimalHealthProblem(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalHealthProblem_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalHealthProblem_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalHealthProblemAsync(ByVal iRequest As GetBaseAnimalHealthProblem_Request)
            Me.mGetBaseAnimalHealthProblemAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based health-problem call; userState is returned unchanged in the event args.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalHealthProblemAsync(ByVal iRequest As GetBaseAnimalHealthProblem_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalHealthProblemOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalHealthProblemOperationCompleted = AddressOf Me.OnmGetBaseAnimalHealthProblemOperationCompleted
            End If
            ' Starts the exchange. Only the delegate stored for this operation raises
            ' mGetBaseAnimalHealthProblemCompleted.
            Me.InvokeAsync("mGetBaseAnimalHealthProblem", New Object() {iRequest}, Me.mGetBaseAnimalHealthProblemOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalHealthProblemOperationCompleted(ByVal arg As Object)
            ' Skips building the args object when no one listens for the health-problem result.
            If (Not (Me.mGetBaseAnimalHealthProblemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalHealthProblemCompleted(Me, New mGetBaseAnimalHealthProblemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-health-state lookup, using the shared header and encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalHealthState", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalHealthState(ByVal iRequest As GetBaseAnimalHealthState_Request) As GetBaseAnimalHealthState_Response
            ' Blocks for the health-state reply and throws on fault or transport error.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalHealthState", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalHealthState_Response)
        End Function

        ''' <summary>
        ''' Non-blocking health-state call; its callback and asyncState follow the standard
        ''' Begin/End pattern.
        ''' </summary>
        Public Function BeginmGetBaseAnimalHealthState(ByVal iRequest As GetBaseAnimalHealthState_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalHealthState", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a health-state call and unwraps the response.
        ''' </summary>
        Public Function EndmGetBaseAnimalHealthState(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalHealthState_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalHealthState_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalHealthStateAsync(ByVal iRequest As GetBaseAnimalHealthState_Request)
            Me.mGetBaseAnimalHealthStateAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based health-state call, reported on the context captured at this call.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalHealthStateAsync(ByVal iRequest As GetBaseAnimalHealthState_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalHealthStateOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalHealthStateOperationCompleted = AddressOf Me.OnmGetBaseAnimalHealthStateOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseAnimalHealthState", New Object() {iRequest}, Me.mGetBaseAnimalHealthStateOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalHealthStateOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field to see whether any handler is attached before
            ' raising.
            If (Not (Me.mGetBaseAnimalHealthStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalHealthStateCompleted(Me, New mGetBaseAnimalHealthStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-movement-type lookup, with the same attribute setup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalMovementType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalMovementType(ByVal iRequest As GetBaseAnimalMovementType_Request) As GetBaseAnimalMovementType_Response
            ' Waits for the movement-type reply; slot 0 holds the response.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalMovementType", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalMovementType_Response)
        End Function

        ''' <summary>
        ''' Begin half of the movement-type call. The returned IAsyncResult must go to
        ''' EndmGetBaseAnimalMovementType.
        ''' </summary>
        Public Function BeginmGetBaseAnimalMovementType(ByVal iRequest As GetBaseAnimalMovementType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalMovementType", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any movement-type failure and casts the response.
        ''' </summary>
        Public Function EndmGetBaseAnimalMovementType(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalMovementType_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalMovementType_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalMovementTypeAsync(ByVal iRequest As GetBaseAnimalMovementType_Request)
            Me.mGetBaseAnimalMovementTypeAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based movement-type call; userState travels to the completed event.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalMovementTypeAsync(ByVal iRequest As GetBaseAnimalMovementType_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalMovementTypeOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalMovementTypeOperationCompleted = AddressOf Me.OnmGetBaseAnimalMovementTypeOperationCompleted
            End If
            Me.InvokeAsync("mGetBaseAnimalMovementType", New Object() {iRequest}, Me.mGetBaseAnimalMovementTypeOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalMovementTypeOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the movement-type result and any error are discarded.
            If (Not (Me.mGetBaseAnimalMovementTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mGetBaseAnimalMovementTypeCompleted(Me, New mGetBaseAnimalMovementTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call for the animal-production-target lookup, the last operation on this proxy,
        ''' with the same header and encoding as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetBaseAnimalProductionTarget", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetBaseAnimalProductionTarget(ByVal iRequest As GetBaseAnimalProductionTarget_Request) As GetBaseAnimalProductionTarget_Response
            ' Sends the production-target request and blocks until a reply or an exception
            ' arrives.
            Dim results() As Object = Me.Invoke("mGetBaseAnimalProductionTarget", New Object() {iRequest})
            Return CType(results(0), GetBaseAnimalProductionTarget_Response)
        End Function

        ''' <summary>
        ''' Non-blocking production-target call, to be completed with
        ''' EndmGetBaseAnimalProductionTarget.
        ''' </summary>
        Public Function BeginmGetBaseAnimalProductionTarget(ByVal iRequest As GetBaseAnimalProductionTarget_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetBaseAnimalProductionTarget", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes the production-target call and returns the response from slot 0.
        ''' </summary>
        Public Function EndmGetBaseAnimalProductionTarget(ByVal asyncResult As System.IAsyncResult) As GetBaseAnimalProductionTarget_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetBaseAnimalProductionTarget_Response)
        End Function

        Public Overloads Sub mGetBaseAnimalProductionTargetAsync(ByVal iRequest As GetBaseAnimalProductionTarget_Request)
            Me.mGetBaseAnimalProductionTargetAsync(iRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based production-target call. It uses the delegate field for this operation,
        ''' created on the first call.
        ''' </summary>
        Public Overloads Sub mGetBaseAnimalProductionTargetAsync(ByVal iRequest As GetBaseAnimalProductionTarget_Request, ByVal userState As Object)
            If (Me.mGetBaseAnimalProductionTargetOperationCompleted Is Nothing) Then
                Me.mGetBaseAnimalProductionTargetOperationCompleted = AddressOf Me.OnmGetBaseAnimalProductionTargetOperationCompleted
            End If
            ' Returns at once; OnmGetBaseAnimalProductionTargetOperationCompleted runs when the
            ' exchange ends.
            Me.InvokeAsync("mGetBaseAnimalProductionTarget", New Object() {iRequest}, Me.mGetBaseAnimalProductionTargetOperationCompleted, userState)
        End Sub

        Private Sub OnmGetBaseAnimalProductionTargetOperationCompleted(ByVal arg As Object)
            If (Not (Me.mGetBaseAnimalProductionTargetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the protocol's results, error, cancel flag and user state unchanged to
                ' subscribers of the production-target event.
                RaiseEvent mGetBaseAnimalProductionTargetCompleted(Me, New mGetBaseAnimalProductionTargetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
