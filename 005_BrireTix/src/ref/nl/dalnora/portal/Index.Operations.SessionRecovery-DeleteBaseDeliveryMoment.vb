' A SOAP client proxy for a set of remote operations: session recovery, adding users, user
' relations and exchange records, and deleting animals, movement groups, group items, articles and
' delivery moments. Each operation follows one pattern. A synchronous method wraps the request in
' a one-element array and hands it, with the operation name, to the base class Invoke. A Begin/End
' pair does the same through the IAsyncResult pattern. An Async overload pair uses the event-based
' pattern, ending in a private callback that raises the operation's Completed event. The name
' string ties the variants together, so it must match the attributed synchronous method.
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
        ''' Starts the session recovery call without blocking and returns the handle that
        ''' EndmSessionRecovery needs. The callback runs when the reply or an error arrives.
        ''' asyncState comes back unchanged as the handle's AsyncState, so one callback can serve
        ''' several calls.
        ''' </summary>
        Public Function BeginmSessionRecovery(ByVal iRequest As SessionRecovery_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request travels as the only element of the argument array. The name string must
            ' match the synchronous method that carries the SOAP attributes, because the base
            ' class looks up the action, namespaces and headers of the call by that name. A
            ' misspelt name fails at run time, not at compile time.
            Return Me.BeginInvoke("mSessionRecovery", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmSessionRecovery(ByVal asyncResult As System.IAsyncResult) As SessionRecovery_Response
            ' EndInvoke waits if the call is still running. It rethrows any SOAP fault or
            ' transport error of the call, so failures of a Begin call surface in this method
            ' rather than in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has only a return value and no out parameters, so the result array has
            ' one element and index 0 holds the deserialized response.
            Return CType(results(0),SessionRecovery_Response)
        End Function
        
        Public Overloads Sub mSessionRecoveryAsync(ByVal iRequest As SessionRecovery_Request)
            ' Passing Nothing as user state leaves the completed event unable to tell overlapping
            ' calls of this operation apart. Use the two-argument overload when several calls may
            ' run at once.
            Me.mSessionRecoveryAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mSessionRecoveryAsync(ByVal iRequest As SessionRecovery_Request, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in the
            ' field, so later calls reuse that delegate instead of making a new one each time.
            If (Me.mSessionRecoveryOperationCompleted Is Nothing) Then
                Me.mSessionRecoveryOperationCompleted = AddressOf Me.OnmSessionRecoveryOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the base class invokes the stored
            ' delegate through the synchronization context of the calling thread. In a Windows
            ' Forms or WPF program, the completed event is therefore raised on the thread that
            ' started the call.
            Me.InvokeAsync("mSessionRecovery", New Object() {iRequest}, Me.mSessionRecoveryOperationCompleted, userState)
        End Sub
        
        Private Sub OnmSessionRecoveryOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps an event's handlers in a hidden field named after the event with
            ' Event appended. When that field is Nothing, no one has subscribed, and the outcome
            ' of the call, including any error, is dropped without notice.
            If (Not (Me.mSessionRecoveryCompletedEvent) Is Nothing) Then
                ' The base class passes its InvokeCompletedEventArgs typed as Object, so it is
                ' cast back before its parts are copied into the event arguments for this
                ' operation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on rather than thrown, so a handler must check
                ' them before it reads the response held in Results.
                RaiseEvent mSessionRecoveryCompleted(Me, New mSessionRecoveryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The header attribute makes the proxy send the class member named SessionValue as a SOAP
        ''' header with this request. The method attribute sets the SOAP action and asks for a
        ''' literal, wrapped body: the request is an element named mAddBaseUser in the given
        ''' namespace, with iRequest as its child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mAddBaseUser", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mAddBaseUser(ByVal iRequest As AddBaseUser_Request) As AddBaseUser_Response
            ' Invoke serializes the request, posts it and blocks the calling thread until the
            ' reply arrives or the proxy's Timeout elapses. A fault returned by the service is
            ' thrown as a SoapException.
            Dim results() As Object = Me.Invoke("mAddBaseUser", New Object() {iRequest})
            ' The XML serializer turns the reply element into the response type, and index 0 holds
            ' it because the operation returns a single value.
            Return CType(results(0),AddBaseUser_Response)
        End Function
        
        Public Function BeginmAddBaseUser(ByVal iRequest As AddBaseUser_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This Begin method has no attributes of its own. Because it passes the same name, the
            ' base class applies those of mAddBaseUser, so the session header is sent here as
            ' well.
            Return Me.BeginInvoke("mAddBaseUser", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmAddBaseUser(ByVal asyncResult As System.IAsyncResult) As AddBaseUser_Response
            ' If the handle came from the Begin call of a different operation, the cast below
            ' fails with an InvalidCastException, because index 0 then holds that operation's
            ' response type.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AddBaseUser_Response)
        End Function
        
        Public Overloads Sub mAddBaseUserAsync(ByVal iRequest As AddBaseUser_Request)
            ' Delegates to the two-argument overload, so both paths share one completion delegate
            ' and one event.
            Me.mAddBaseUserAsync(iRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned in the completed event arguments, so a handler can match a result
        ''' to the call that produced it.
        ''' </summary>
        Public Overloads Sub mAddBaseUserAsync(ByVal iRequest As AddBaseUser_Request, ByVal userState As Object)
            If (Me.mAddBaseUserOperationCompleted Is Nothing) Then
                Me.mAddBaseUserOperationCompleted = AddressOf Me.OnmAddBaseUserOperationCompleted
            End If
            Me.InvokeAsync("mAddBaseUser", New Object() {iRequest}, Me.mAddBaseUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnmAddBaseUserOperationCompleted(ByVal arg As Object)
            ' No handlers means no work: the cast and the new event arguments are built only when
            ' a subscriber exists.
            If (Not (Me.mAddBaseUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array that EndInvoke would return, with the response
                ' at index 0, wrapped here in typed event arguments.
                RaiseEvent mAddBaseUserCompleted(Me, New mAddBaseUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like mAddBaseUser, this request carries the SessionValue header, and the service
        ''' receives whatever that member holds when the call is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mAddBaseUserRelation", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mAddBaseUserRelation(ByVal iRequest As AddBaseUserRelation_Request) As AddBaseUserRelation_Response
            ' The array is matched by position against the parameters of mAddBaseUserRelation, so
            ' it holds exactly one element, iRequest.
            Dim results() As Object = Me.Invoke("mAddBaseUserRelation", New Object() {iRequest})
            Return CType(results(0),AddBaseUserRelation_Response)
        End Function
        
        Public Function BeginmAddBaseUserRelation(ByVal iRequest As AddBaseUserRelation_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback may run on a thread-pool thread rather than the caller's thread, so
            ' code in it must not touch user-interface controls directly.
            Return Me.BeginInvoke("mAddBaseUserRelation", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmAddBaseUserRelation(ByVal asyncResult As System.IAsyncResult) As AddBaseUserRelation_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AddBaseUserRelation_Response)
        End Function
        
        Public Overloads Sub mAddBaseUserRelationAsync(ByVal iRequest As AddBaseUserRelation_Request)
            Me.mAddBaseUserRelationAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mAddBaseUserRelationAsync(ByVal iRequest As AddBaseUserRelation_Request, ByVal userState As Object)
            ' Each operation has its own completion delegate field, so the first asynchronous call
            ' of each operation creates its own delegate.
            If (Me.mAddBaseUserRelationOperationCompleted Is Nothing) Then
                Me.mAddBaseUserRelationOperationCompleted = AddressOf Me.OnmAddBaseUserRelationOperationCompleted
            End If
            Me.InvokeAsync("mAddBaseUserRelation", New Object() {iRequest}, Me.mAddBaseUserRelationOperationCompleted, userState)
        End Sub
        
        Private Sub OnmAddBaseUserRelationOperationCompleted(ByVal arg As Object)
            If (Not (Me.mAddBaseUserRelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler that needs the typed response reads it from these event arguments,
                ' after checking Error and Cancelled first.
                RaiseEvent mAddBaseUserRelationCompleted(Me, New mAddBaseUserRelationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the SessionValue header. The three exchange operations after this one have no
        ''' header attribute and send none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mAddExchMessage", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mAddExchMessage(ByVal iRequest As AddExchMessage_Request) As AddExchMessage_Response
            ' A network failure or an HTTP error status surfaces as a WebException, distinct from
            ' the SoapException raised for a fault in the reply body.
            Dim results() As Object = Me.Invoke("mAddExchMessage", New Object() {iRequest})
            Return CType(results(0),AddExchMessage_Response)
        End Function
        
        Public Function BeginmAddExchMessage(ByVal iRequest As AddExchMessage_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mAddExchMessage", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmAddExchMessage(ByVal asyncResult As System.IAsyncResult) As AddExchMessage_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AddExchMessage_Response)
        End Function
        
        Public Overloads Sub mAddExchMessageAsync(ByVal iRequest As AddExchMessage_Request)
            Me.mAddExchMessageAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mAddExchMessageAsync(ByVal iRequest As AddExchMessage_Request, ByVal userState As Object)
            If (Me.mAddExchMessageOperationCompleted Is Nothing) Then
                Me.mAddExchMessageOperationCompleted = AddressOf Me.OnmAddExchMessageOperationCompleted
            End If
            ' Several calls of this operation may be in flight at once. Each completes separately
            ' through the same delegate and is told apart only by its userState.
            Me.InvokeAsync("mAddExchMessage", New Object() {iRequest}, Me.mAddExchMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnmAddExchMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.mAddExchMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mAddExchMessageCompleted(Me, New mAddExchMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the operations above, this one has no header attribute, so the SessionValue
        ''' member is not sent with the request, whatever it holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mAddExchAnimalInfo", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mAddExchAnimalInfo(ByVal iRequest As AddExchAnimalInfo_Request) As AddExchAnimalInfo_Response
            Dim results() As Object = Me.Invoke("mAddExchAnimalInfo", New Object() {iRequest})
            Return CType(results(0),AddExchAnimalInfo_Response)
        End Function
        
        Public Function BeginmAddExchAnimalInfo(ByVal iRequest As AddExchAnimalInfo_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Instead of supplying a callback, a caller may pass Nothing and then poll the
            ' returned handle's IsCompleted, or wait on its AsyncWaitHandle, before calling the
            ' End method.
            Return Me.BeginInvoke("mAddExchAnimalInfo", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmAddExchAnimalInfo(ByVal asyncResult As System.IAsyncResult) As AddExchAnimalInfo_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AddExchAnimalInfo_Response)
        End Function
        
        Public Overloads Sub mAddExchAnimalInfoAsync(ByVal iRequest As AddExchAnimalInfo_Request)
            Me.mAddExchAnimalInfoAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mAddExchAnimalInfoAsync(ByVal iRequest As AddExchAnimalInfo_Request, ByVal userState As Object)
            If (Me.mAddExchAnimalInfoOperationCompleted Is Nothing) Then
                Me.mAddExchAnimalInfoOperationCompleted = AddressOf Me.OnmAddExchAnimalInfoOperationCompleted
            End If
            Me.InvokeAsync("mAddExchAnimalInfo", New Object() {iRequest}, Me.mAddExchAnimalInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnmAddExchAnimalInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.mAddExchAnimalInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the synchronization context captured when mAddExchAnimalInfoAsync
                ' was called, not on a network thread.
                RaiseEvent mAddExchAnimalInfoCompleted(Me, New mAddExchAnimalInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also sent without the session header, like mAddExchAnimalInfo and mAddExchImportData.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mAddExchHbMeasurement", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mAddExchHbMeasurement(ByVal iRequest As AddExchHbMeasurement_Request) As AddExchHbMeasurement_Response
            Dim results() As Object = Me.Invoke("mAddExchHbMeasurement", New Object() {iRequest})
            Return CType(results(0),AddExchHbMeasurement_Response)
        End Function
        
        Public Function BeginmAddExchHbMeasurement(ByVal iRequest As AddExchHbMeasurement_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mAddExchHbMeasurement", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmAddExchHbMeasurement(ByVal asyncResult As System.IAsyncResult) As AddExchHbMeasurement_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AddExchHbMeasurement_Response)
        End Function
        
        Public Overloads Sub mAddExchHbMeasurementAsync(ByVal iRequest As AddExchHbMeasurement_Request)
            Me.mAddExchHbMeasurementAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mAddExchHbMeasurementAsync(ByVal iRequest As AddExchHbMeasurement_Request, ByVal userState As Object)
            If (Me.mAddExchHbMeasurementOperationCompleted Is Nothing) Then
                Me.mAddExchHbMeasurementOperationCompleted = AddressOf Me.OnmAddExchHbMeasurementOperationCompleted
            End If
            Me.InvokeAsync("mAddExchHbMeasurement", New Object() {iRequest}, Me.mAddExchHbMeasurementOperationCompleted, userState)
        End Sub
        
        Private Sub OnmAddExchHbMeasurementOperationCompleted(ByVal arg As Object)
            If (Not (Me.mAddExchHbMeasurementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mAddExchHbMeasurementCompleted(Me, New mAddExchHbMeasurementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third operation in a row with no SoapHeader attribute, so its request goes out
        ''' without the SessionValue header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mAddExchImportData", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mAddExchImportData(ByVal iRequest As AddExchImportData_Request) As AddExchImportData_Response
            Dim results() As Object = Me.Invoke("mAddExchImportData", New Object() {iRequest})
            Return CType(results(0),AddExchImportData_Response)
        End Function
        
        Public Function BeginmAddExchImportData(ByVal iRequest As AddExchImportData_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mAddExchImportData", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmAddExchImportData(ByVal asyncResult As System.IAsyncResult) As AddExchImportData_Response
            ' Blocks until the call started by BeginmAddExchImportData finishes, so calling it
            ' directly after Begin gives the same result as the synchronous method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AddExchImportData_Response)
        End Function
        
        Public Overloads Sub mAddExchImportDataAsync(ByVal iRequest As AddExchImportData_Request)
            Me.mAddExchImportDataAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mAddExchImportDataAsync(ByVal iRequest As AddExchImportData_Request, ByVal userState As Object)
            If (Me.mAddExchImportDataOperationCompleted Is Nothing) Then
                Me.mAddExchImportDataOperationCompleted = AddressOf Me.OnmAddExchImportDataOperationCompleted
            End If
            Me.InvokeAsync("mAddExchImportData", New Object() {iRequest}, Me.mAddExchImportDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnmAddExchImportDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.mAddExchImportDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mAddExchImportDataCompleted(Me, New mAddExchImportDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The delete operations from here on send the SessionValue header again.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseAnimal", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseAnimal(ByVal iRequest As DeleteBaseAnimal_Request) As DeleteBaseAnimal_Response
            ' The calling thread stays blocked for the whole round trip. From a user-interface
            ' thread, the Begin or Async variants keep the interface responsive.
            Dim results() As Object = Me.Invoke("mDeleteBaseAnimal", New Object() {iRequest})
            Return CType(results(0),DeleteBaseAnimal_Response)
        End Function
        
        Public Function BeginmDeleteBaseAnimal(ByVal iRequest As DeleteBaseAnimal_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteBaseAnimal", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmDeleteBaseAnimal(ByVal asyncResult As System.IAsyncResult) As DeleteBaseAnimal_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseAnimal_Response)
        End Function
        
        Public Overloads Sub mDeleteBaseAnimalAsync(ByVal iRequest As DeleteBaseAnimal_Request)
            Me.mDeleteBaseAnimalAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mDeleteBaseAnimalAsync(ByVal iRequest As DeleteBaseAnimal_Request, ByVal userState As Object)
            If (Me.mDeleteBaseAnimalOperationCompleted Is Nothing) Then
                Me.mDeleteBaseAnimalOperationCompleted = AddressOf Me.OnmDeleteBaseAnimalOperationCompleted
            End If
            Me.InvokeAsync("mDeleteBaseAnimal", New Object() {iRequest}, Me.mDeleteBaseAnimalOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseAnimalOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteBaseAnimalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteBaseAnimalCompleted(Me, New mDeleteBaseAnimalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same session header and wrapped literal body as mDeleteBaseAnimal. Only the
        ''' action name and the request and response types differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseAnimalMovementGroup", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseAnimalMovementGroup(ByVal iRequest As DeleteBaseAnimalMovementGroup_Request) As DeleteBaseAnimalMovementGroup_Response
            Dim results() As Object = Me.Invoke("mDeleteBaseAnimalMovementGroup", New Object() {iRequest})
            Return CType(results(0),DeleteBaseAnimalMovementGroup_Response)
        End Function
        
        Public Function BeginmDeleteBaseAnimalMovementGroup(ByVal iRequest As DeleteBaseAnimalMovementGroup_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteBaseAnimalMovementGroup", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmDeleteBaseAnimalMovementGroup(ByVal asyncResult As System.IAsyncResult) As DeleteBaseAnimalMovementGroup_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseAnimalMovementGroup_Response)
        End Function
        
        Public Overloads Sub mDeleteBaseAnimalMovementGroupAsync(ByVal iRequest As DeleteBaseAnimalMovementGroup_Request)
            Me.mDeleteBaseAnimalMovementGroupAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mDeleteBaseAnimalMovementGroupAsync(ByVal iRequest As DeleteBaseAnimalMovementGroup_Request, ByVal userState As Object)
            If (Me.mDeleteBaseAnimalMovementGroupOperationCompleted Is Nothing) Then
                Me.mDeleteBaseAnimalMovementGroupOperationCompleted = AddressOf Me.OnmDeleteBaseAnimalMovementGroupOperationCompleted
            End If
            ' If the proxy's CancelAsync is called with the same userState before the call
            ' completes, the handler receives Cancelled set to True instead of a response.
            Me.InvokeAsync("mDeleteBaseAnimalMovementGroup", New Object() {iRequest}, Me.mDeleteBaseAnimalMovementGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseAnimalMovementGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteBaseAnimalMovementGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteBaseAnimalMovementGroupCompleted(Me, New mDeleteBaseAnimalMovementGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseAnimalMovementGroupItem", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseAnimalMovementGroupItem(ByVal iRequest As DeleteBaseAnimalMovementGroupItem_Request) As DeleteBaseAnimalMovementGroupItem_Response
            ' The group item request is serialized whole by the XML serializer, so only its
            ' public, serializable members reach the service.
            Dim results() As Object = Me.Invoke("mDeleteBaseAnimalMovementGroupItem", New Object() {iRequest})
            Return CType(results(0),DeleteBaseAnimalMovementGroupItem_Response)
        End Function
        
        Public Function BeginmDeleteBaseAnimalMovementGroupItem(ByVal iRequest As DeleteBaseAnimalMovementGroupItem_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteBaseAnimalMovementGroupItem", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmDeleteBaseAnimalMovementGroupItem(ByVal asyncResult As System.IAsyncResult) As DeleteBaseAnimalMovementGroupItem_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseAnimalMovementGroupItem_Response)
        End Function
        
        Public Overloads Sub mDeleteBaseAnimalMovementGroupItemAsync(ByVal iRequest As DeleteBaseAnimalMovementGroupItem_Request)
            Me.mDeleteBaseAnimalMovementGroupItemAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mDeleteBaseAnimalMovementGroupItemAsync(ByVal iRequest As DeleteBaseAnimalMovementGroupItem_Request, ByVal userState As Object)
            If (Me.mDeleteBaseAnimalMovementGroupItemOperationCompleted Is Nothing) Then
                Me.mDeleteBaseAnimalMovementGroupItemOperationCompleted = AddressOf Me.OnmDeleteBaseAnimalMovementGroupItemOperationCompleted
            End If
            Me.InvokeAsync("mDeleteBaseAnimalMovementGroupItem", New Object() {iRequest}, Me.mDeleteBaseAnimalMovementGroupItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseAnimalMovementGroupItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteBaseAnimalMovementGroupItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteBaseAnimalMovementGroupItemCompleted(Me, New mDeleteBaseAnimalMovementGroupItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the SessionValue header, with the request wrapped in an element named
        ''' mDeleteBaseArticle.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseArticle", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseArticle(ByVal iRequest As DeleteBaseArticle_Request) As DeleteBaseArticle_Response
            Dim results() As Object = Me.Invoke("mDeleteBaseArticle", New Object() {iRequest})
            Return CType(results(0),DeleteBaseArticle_Response)
        End Function
        
        Public Function BeginmDeleteBaseArticle(ByVal iRequest As DeleteBaseArticle_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mDeleteBaseArticle", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmDeleteBaseArticle(ByVal asyncResult As System.IAsyncResult) As DeleteBaseArticle_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseArticle_Response)
        End Function
        
        Public Overloads Sub mDeleteBaseArticleAsync(ByVal iRequest As DeleteBaseArticle_Request)
            Me.mDeleteBaseArticleAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mDeleteBaseArticleAsync(ByVal iRequest As DeleteBaseArticle_Request, ByVal userState As Object)
            If (Me.mDeleteBaseArticleOperationCompleted Is Nothing) Then
                Me.mDeleteBaseArticleOperationCompleted = AddressOf Me.OnmDeleteBaseArticleOperationCompleted
            End If
            Me.InvokeAsync("mDeleteBaseArticle", New Object() {iRequest}, Me.mDeleteBaseArticleOperationCompleted, userState)
        End Sub
        
        Private Sub OnmDeleteBaseArticleOperationCompleted(ByVal arg As Object)
            If (Not (Me.mDeleteBaseArticleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mDeleteBaseArticleCompleted(Me, New mDeleteBaseArticleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same attribute layout as the other delete operations: the SessionValue header,
        ''' an action named after the method, and a literal, wrapped body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mDeleteBaseDeliveryMoment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mDeleteBaseDeliveryMoment(ByVal iRequest As DeleteBaseDeliveryMoment_Request) As DeleteBaseDeliveryMoment_Response
            ' The name passed here is also the one that BeginmDeleteBaseDeliveryMoment and
            ' mDeleteBaseDeliveryMomentAsync use, so renaming this method means changing all three
            ' strings.
            Dim results() As Object = Me.Invoke("mDeleteBaseDeliveryMoment", New Object() {iRequest})
            Return CType(results(0),DeleteBaseDeliveryMoment_Response)
        End Function
        
        Public Function BeginmDeleteBaseDeliveryMoment(ByVal iRequest As DeleteBaseDeliveryMoment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request object is read when the call is serialized, so changing it from another
            ' thread while the call is starting can change what is sent.
            Return Me.BeginInvoke("mDeleteBaseDeliveryMoment", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmDeleteBaseDeliveryMoment(ByVal asyncResult As System.IAsyncResult) As DeleteBaseDeliveryMoment_Response
            ' Any error of the delivery moment call started by the Begin method is thrown here,
            ' not in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeleteBaseDeliveryMoment_Response)
        End Function
        
        Public Overloads Sub mDeleteBaseDeliveryMomentAsync(ByVal iRequest As DeleteBaseDeliveryMoment_Request)
            ' Equivalent to calling the two-argument overload with Nothing as user state.
            Me.mDeleteBaseDeliveryMomentAsync(iRequest, Nothing)
        End Sub
        
        Public Overloads Sub mDeleteBaseDeliveryMomentAsync(ByVal iRequest As DeleteBaseDeliveryMoment_Request, ByVal userState As Object)
            ' Builds the completion delegate only on the first asynchronous delete of a delivery
            ' moment and keeps it for later calls.
            If (Me.mDeleteBaseDeliveryMomentOperationCompleted Is Nothing) Then
                Me.mDeleteBaseDeliveryMomentOperationCompleted = AddressOf Me.OnmDeleteBaseDeliveryMomentOperationCompleted
            End If
            ' Completion is routed to OnmDeleteBaseDeliveryMomentOperationCompleted through the
            ' delegate stored above, and userState travels with the call to that handler.
            Me.InvokeAsync("mDeleteBaseDeliveryMoment", New Object() {iRequest}, Me.mDeleteBaseDeliveryMomentOperationCompleted, userState)
        End Sub
    End Class
    
End Namespace
