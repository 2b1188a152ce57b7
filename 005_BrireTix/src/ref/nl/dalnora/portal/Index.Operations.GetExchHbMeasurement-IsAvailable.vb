' Client side of a SOAP web service: each operation sends a typed request object as a
' document/literal SOAP call and casts the single returned object back to the matching typed
' response. Every operation offers three calling styles on the shared transport of the base class:
' a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event
' style through InvokeAsync. The event style finishes in a private handler that raises the
' operation's Completed event, and each operation keeps its own lazily created callback delegate
' in a field of this class. Operations marked with a SoapHeader attribute also send this
' instance's SessionValue member as a SOAP header, so whatever that member holds when the call
' starts travels with the request.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal

    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The attribute sets a wrapped document/literal binding: the request object is serialized
        ''' inside a wrapper element named after the operation in the request namespace, and the
        ''' reply is read from a matching wrapper in the response namespace. The first argument is
        ''' the SOAPAction value sent with the call. There is no SoapHeader attribute here, so
        ''' SessionValue is not sent with this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchHbMeasurement", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchHbMeasurement(ByVal iRequest As GetExchHbMeasurement_Request) As GetExchHbMeasurement_Response
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' stay identical to the method's own name; renaming one without the other breaks the
            ' lookup at run time. The request is the only element of the parameter array, and a
            ' SOAP fault or transport error comes back as an exception thrown from this line.
            Dim results() As Object = Me.Invoke("mGetExchHbMeasurement", New Object() {iRequest})
            ' Element 0 of the result array is the operation's return value; with one ByVal
            ' parameter and no ByRef ones the array holds just that one element. CType throws
            ' InvalidCastException if the deserialized object has another type, and a Nothing in
            ' element 0 is returned as Nothing.
            Return CType(results(0),GetExchHbMeasurement_Response)
        End Function

        ''' <summary>
        ''' Starts the same call without blocking and returns at once. The callback, if given, runs
        ''' when the reply arrives, and asyncState comes back through the returned IAsyncResult. The
        ''' response can only be read by passing that IAsyncResult to EndmGetExchHbMeasurement.
        ''' </summary>
        Public Function BeginmGetExchHbMeasurement(ByVal iRequest As GetExchHbMeasurement_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetExchHbMeasurement", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchHbMeasurement(ByVal asyncResult As System.IAsyncResult) As GetExchHbMeasurement_Response
            ' EndInvoke waits if the call has not finished and rethrows any exception the call
            ' hit, so Begin/End errors surface here and not in the Begin method. It needs the
            ' IAsyncResult that the Begin method of this same proxy returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacked the same way as the blocking call: element 0 cast to the typed response.
            Return CType(results(0),GetExchHbMeasurement_Response)
        End Function

        Public Overloads Sub mGetExchHbMeasurementAsync(ByVal iRequest As GetExchHbMeasurement_Request)
            ' Passes Nothing as the user state, for callers that never cancel a call or tell
            ' concurrent calls apart.
            Me.mGetExchHbMeasurementAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchHbMeasurementAsync(ByVal iRequest As GetExchHbMeasurement_Request, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later
            ' event-style calls of this operation reuse that one delegate.
            If (Me.mGetExchHbMeasurementOperationCompleted Is Nothing) Then
                Me.mGetExchHbMeasurementOperationCompleted = AddressOf Me.OnmGetExchHbMeasurementOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply or an error arrives, the stored
            ' delegate receives an InvokeCompletedEventArgs. The user state is the key CancelAsync
            ' uses to cancel this particular call. A handler attached to
            ' mGetExchHbMeasurementCompleted after the call has finished misses the result.
            Me.InvokeAsync("mGetExchHbMeasurement", New Object() {iRequest}, Me.mGetExchHbMeasurementOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchHbMeasurementOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached; in that case the
            ' result is dropped and no event arguments are built.
            If (Not (Me.mGetExchHbMeasurementCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds
                ' for calls started by mGetExchHbMeasurementAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' event arguments. When Error is set or Cancelled is True the Results array holds
                ' no usable response, so handlers need to check those two first.
                RaiseEvent mGetExchHbMeasurementCompleted(Me, New mGetExchHbMeasurementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same wrapped document/literal binding as the other operations, with its own SOAPAction
        ''' and no SessionValue header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchImportData", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchImportData(ByVal iRequest As GetExchImportData_Request) As GetExchImportData_Response
            ' The name string is the key for this method's SOAP metadata and has to match
            ' mGetExchImportData exactly.
            Dim results() As Object = Me.Invoke("mGetExchImportData", New Object() {iRequest})
            ' A one-element result array: the import response sits at index 0 and is cast to
            ' GetExchImportData_Response.
            Return CType(results(0),GetExchImportData_Response)
        End Function

        Public Function BeginmGetExchImportData(ByVal iRequest As GetExchImportData_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the pair; the call is under way once this returns, and the
            ' IAsyncResult must later go to EndmGetExchImportData.
            Return Me.BeginInvoke("mGetExchImportData", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchImportData(ByVal asyncResult As System.IAsyncResult) As GetExchImportData_Response
            ' Blocks until the import call completes and rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchImportData_Response)
        End Function

        Public Overloads Sub mGetExchImportDataAsync(ByVal iRequest As GetExchImportData_Request)
            ' Overload with no user state; it forwards Nothing to the full overload.
            Me.mGetExchImportDataAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchImportDataAsync(ByVal iRequest As GetExchImportData_Request, ByVal userState As Object)
            ' One-time creation of this operation's completion delegate.
            If (Me.mGetExchImportDataOperationCompleted Is Nothing) Then
                Me.mGetExchImportDataOperationCompleted = AddressOf Me.OnmGetExchImportDataOperationCompleted
            End If
            ' Started on the base class; completion arrives in
            ' OnmGetExchImportDataOperationCompleted on the context the base class captured when
            ' the call began.
            Me.InvokeAsync("mGetExchImportData", New Object() {iRequest}, Me.mGetExchImportDataOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchImportDataOperationCompleted(ByVal arg As Object)
            ' Skips the event when there is no subscriber.
            If (Not (Me.mGetExchImportDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in mGetExchImportDataCompletedEventArgs for
                ' subscribers.
                RaiseEvent mGetExchImportDataCompleted(Me, New mGetExchImportDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Export call with the wrapped document/literal binding and no session header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchExportData", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchExportData(ByVal iRequest As GetExchExportData_Request) As GetExchExportData_Response
            ' Like every operation here, it is identified to Invoke by a name string equal to its
            ' method name.
            Dim results() As Object = Me.Invoke("mGetExchExportData", New Object() {iRequest})
            ' Index 0 holds the export response. A differently typed object makes CType throw.
            Return CType(results(0),GetExchExportData_Response)
        End Function

        Public Function BeginmGetExchExportData(ByVal iRequest As GetExchExportData_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns the pending IAsyncResult. The result needs a later call to
            ' EndmGetExchExportData.
            Return Me.BeginInvoke("mGetExchExportData", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchExportData(ByVal asyncResult As System.IAsyncResult) As GetExchExportData_Response
            ' Waits for completion and surfaces any exception of the export call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchExportData_Response)
        End Function

        Public Overloads Sub mGetExchExportDataAsync(ByVal iRequest As GetExchExportData_Request)
            ' Forwards with Nothing as user state.
            Me.mGetExchExportDataAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchExportDataAsync(ByVal iRequest As GetExchExportData_Request, ByVal userState As Object)
            ' Creates the delegate on the first event-style export call only.
            If (Me.mGetExchExportDataOperationCompleted Is Nothing) Then
                Me.mGetExchExportDataOperationCompleted = AddressOf Me.OnmGetExchExportDataOperationCompleted
            End If
            ' Completion is reported through OnmGetExchExportDataOperationCompleted and then the
            ' mGetExchExportDataCompleted event.
            Me.InvokeAsync("mGetExchExportData", New Object() {iRequest}, Me.mGetExchExportDataOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchExportDataOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completed export result is discarded.
            If (Not (Me.mGetExchExportDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel with the results so subscribers can tell
                ' failure, cancellation and which call finished.
                RaiseEvent mGetExchExportDataCompleted(Me, New mGetExchExportDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Besides the wrapped document/literal binding, SoapHeaderAttribute makes the base class
        ''' serialize this proxy's SessionValue member as a SOAP header on each request of this
        ''' operation, in all three calling styles. The member is read when the call is made, so its
        ''' value must be assigned beforehand to be included.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchMessage", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchMessage(ByVal iRequest As GetExchMessage_Request) As GetExchMessage_Response
            ' The request body is the message request; SessionValue goes along in the header.
            Dim results() As Object = Me.Invoke("mGetExchMessage", New Object() {iRequest})
            ' Index 0 of the result array is the message response.
            Return CType(results(0),GetExchMessage_Response)
        End Function

        Public Function BeginmGetExchMessage(ByVal iRequest As GetExchMessage_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The SessionValue header is also written for calls started here, because the header
            ' attribute sits on the method the name string refers to.
            Return Me.BeginInvoke("mGetExchMessage", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchMessage(ByVal asyncResult As System.IAsyncResult) As GetExchMessage_Response
            ' Rethrows any failure of the message call, such as a SOAP fault returned by the
            ' service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchMessage_Response)
        End Function

        Public Overloads Sub mGetExchMessageAsync(ByVal iRequest As GetExchMessage_Request)
            ' Forwards with Nothing as user state.
            Me.mGetExchMessageAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchMessageAsync(ByVal iRequest As GetExchMessage_Request, ByVal userState As Object)
            ' Lazily creates and then reuses the delegate for this operation.
            If (Me.mGetExchMessageOperationCompleted Is Nothing) Then
                Me.mGetExchMessageOperationCompleted = AddressOf Me.OnmGetExchMessageOperationCompleted
            End If
            ' A non-Nothing userState marks this call so it can be cancelled on its own.
            Me.InvokeAsync("mGetExchMessage", New Object() {iRequest}, Me.mGetExchMessageOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchMessageOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event arguments are created.
            If (Not (Me.mGetExchMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mGetExchMessageCompleted with a copy of the completion data.
                RaiseEvent mGetExchMessageCompleted(Me, New mGetExchMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another session operation: SessionValue is sent as a SOAP header along with the wrapped
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchMessageType", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchMessageType(ByVal iRequest As GetExchMessageType_Request) As GetExchMessageType_Response
            ' Operation name and method name match so Invoke finds the metadata that carries the
            ' header attribute.
            Dim results() As Object = Me.Invoke("mGetExchMessageType", New Object() {iRequest})
            ' The message type response comes back at index 0.
            Return CType(results(0),GetExchMessageType_Response)
        End Function

        Public Function BeginmGetExchMessageType(ByVal iRequest As GetExchMessageType_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half; pair it with EndmGetExchMessageType.
            Return Me.BeginInvoke("mGetExchMessageType", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchMessageType(ByVal asyncResult As System.IAsyncResult) As GetExchMessageType_Response
            ' Blocks until done and rethrows errors of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchMessageType_Response)
        End Function

        Public Overloads Sub mGetExchMessageTypeAsync(ByVal iRequest As GetExchMessageType_Request)
            ' Forwards with Nothing as user state.
            Me.mGetExchMessageTypeAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchMessageTypeAsync(ByVal iRequest As GetExchMessageType_Request, ByVal userState As Object)
            ' Delegate cached in a field after the first event-style call.
            If (Me.mGetExchMessageTypeOperationCompleted Is Nothing) Then
                Me.mGetExchMessageTypeOperationCompleted = AddressOf Me.OnmGetExchMessageTypeOperationCompleted
            End If
            ' Finishes in OnmGetExchMessageTypeOperationCompleted.
            Me.InvokeAsync("mGetExchMessageType", New Object() {iRequest}, Me.mGetExchMessageTypeOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchMessageTypeOperationCompleted(ByVal arg As Object)
            ' Returns quietly when nothing is subscribed.
            If (Not (Me.mGetExchMessageTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base class's results, error, cancel flag and user state to
                ' subscribers.
                RaiseEvent mGetExchMessageTypeCompleted(Me, New mGetExchMessageTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Session operation: SessionValue is written as a SOAP header on the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchRelationStamp", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchRelationStamp(ByVal iRequest As GetExchRelationStamp_Request) As GetExchRelationStamp_Response
            ' Blocking call; exceptions from the service or transport propagate to the caller.
            Dim results() As Object = Me.Invoke("mGetExchRelationStamp", New Object() {iRequest})
            ' Relation stamp response taken from index 0.
            Return CType(results(0),GetExchRelationStamp_Response)
        End Function

        Public Function BeginmGetExchRelationStamp(ByVal iRequest As GetExchRelationStamp_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here is what EndmGetExchRelationStamp needs.
            Return Me.BeginInvoke("mGetExchRelationStamp", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchRelationStamp(ByVal asyncResult As System.IAsyncResult) As GetExchRelationStamp_Response
            ' Waits for and unpacks the relation stamp call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchRelationStamp_Response)
        End Function

        Public Overloads Sub mGetExchRelationStampAsync(ByVal iRequest As GetExchRelationStamp_Request)
            ' Forwards with Nothing as user state.
            Me.mGetExchRelationStampAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchRelationStampAsync(ByVal iRequest As GetExchRelationStamp_Request, ByVal userState As Object)
            ' Creates the delegate only once per proxy instance.
            If (Me.mGetExchRelationStampOperationCompleted Is Nothing) Then
                Me.mGetExchRelationStampOperationCompleted = AddressOf Me.OnmGetExchRelationStampOperationCompleted
            End If
            ' Event-style start; the outcome is reported through mGetExchRelationStampCompleted.
            Me.InvokeAsync("mGetExchRelationStamp", New Object() {iRequest}, Me.mGetExchRelationStampOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchRelationStampOperationCompleted(ByVal arg As Object)
            ' Drops the outcome if no handler listens.
            If (Not (Me.mGetExchRelationStampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation's event arguments from the completion data.
                RaiseEvent mGetExchRelationStampCompleted(Me, New mGetExchRelationStampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Session operation: the SessionValue member is sent as a SOAP header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchRelationTemplate", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchRelationTemplate(ByVal iRequest As GetExchRelationTemplate_Request) As GetExchRelationTemplate_Response
            ' The request is wrapped and sent under the operation name mGetExchRelationTemplate.
            Dim results() As Object = Me.Invoke("mGetExchRelationTemplate", New Object() {iRequest})
            ' Relation template response from index 0.
            Return CType(results(0),GetExchRelationTemplate_Response)
        End Function

        Public Function BeginmGetExchRelationTemplate(ByVal iRequest As GetExchRelationTemplate_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half for the relation template call.
            Return Me.BeginInvoke("mGetExchRelationTemplate", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchRelationTemplate(ByVal asyncResult As System.IAsyncResult) As GetExchRelationTemplate_Response
            ' Blocks until the Begin call finishes and rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchRelationTemplate_Response)
        End Function

        Public Overloads Sub mGetExchRelationTemplateAsync(ByVal iRequest As GetExchRelationTemplate_Request)
            ' Forwards with Nothing as user state.
            Me.mGetExchRelationTemplateAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchRelationTemplateAsync(ByVal iRequest As GetExchRelationTemplate_Request, ByVal userState As Object)
            ' Lazy delegate creation for this operation.
            If (Me.mGetExchRelationTemplateOperationCompleted Is Nothing) Then
                Me.mGetExchRelationTemplateOperationCompleted = AddressOf Me.OnmGetExchRelationTemplateOperationCompleted
            End If
            ' Completes through OnmGetExchRelationTemplateOperationCompleted.
            Me.InvokeAsync("mGetExchRelationTemplate", New Object() {iRequest}, Me.mGetExchRelationTemplateOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchRelationTemplateOperationCompleted(ByVal arg As Object)
            ' No event without a subscriber.
            If (Not (Me.mGetExchRelationTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mGetExchRelationTemplateCompleted with the copied completion data.
                RaiseEvent mGetExchRelationTemplateCompleted(Me, New mGetExchRelationTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Wrapped document/literal binding without a session header, like the measurement, import
        ''' and export calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetExchTreatment", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetExchTreatment(ByVal iRequest As GetExchTreatment_Request) As GetExchTreatment_Response
            ' Sent without SessionValue because no header attribute is present.
            Dim results() As Object = Me.Invoke("mGetExchTreatment", New Object() {iRequest})
            ' Treatment response from index 0.
            Return CType(results(0),GetExchTreatment_Response)
        End Function

        Public Function BeginmGetExchTreatment(ByVal iRequest As GetExchTreatment_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half; finish with EndmGetExchTreatment.
            Return Me.BeginInvoke("mGetExchTreatment", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetExchTreatment(ByVal asyncResult As System.IAsyncResult) As GetExchTreatment_Response
            ' Waits for the treatment call and surfaces its errors.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetExchTreatment_Response)
        End Function

        Public Overloads Sub mGetExchTreatmentAsync(ByVal iRequest As GetExchTreatment_Request)
            ' Forwards with Nothing as user state.
            Me.mGetExchTreatmentAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetExchTreatmentAsync(ByVal iRequest As GetExchTreatment_Request, ByVal userState As Object)
            ' Delegate created on first use and reused afterwards.
            If (Me.mGetExchTreatmentOperationCompleted Is Nothing) Then
                Me.mGetExchTreatmentOperationCompleted = AddressOf Me.OnmGetExchTreatmentOperationCompleted
            End If
            ' Completion goes to OnmGetExchTreatmentOperationCompleted.
            Me.InvokeAsync("mGetExchTreatment", New Object() {iRequest}, Me.mGetExchTreatmentOperationCompleted, userState)
        End Sub

        Private Sub OnmGetExchTreatmentOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.mGetExchTreatmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mGetExchTreatmentCompleted.
                RaiseEvent mGetExchTreatmentCompleted(Me, New mGetExchTreatmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Session operation: SessionValue travels as a SOAP header with the order request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetSlhsOrder", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetSlhsOrder(ByVal iRequest As GetSlhsOrder_Request) As GetSlhsOrder_Response
            ' Blocking order call; any failure propagates as an exception.
            Dim results() As Object = Me.Invoke("mGetSlhsOrder", New Object() {iRequest})
            ' The order response is at index 0.
            Return CType(results(0),GetSlhsOrder_Response)
        End Function

        Public Function BeginmGetSlhsOrder(ByVal iRequest As GetSlhsOrder_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the order call.
            Return Me.BeginInvoke("mGetSlhsOrder", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetSlhsOrder(ByVal asyncResult As System.IAsyncResult) As GetSlhsOrder_Response
            ' Waits for and unpacks the order call started by BeginmGetSlhsOrder.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetSlhsOrder_Response)
        End Function

        Public Overloads Sub mGetSlhsOrderAsync(ByVal iRequest As GetSlhsOrder_Request)
            ' Forwards with Nothing as user state.
            Me.mGetSlhsOrderAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetSlhsOrderAsync(ByVal iRequest As GetSlhsOrder_Request, ByVal userState As Object)
            ' Lazily creates the order completion delegate.
            If (Me.mGetSlhsOrderOperationCompleted Is Nothing) Then
                Me.mGetSlhsOrderOperationCompleted = AddressOf Me.OnmGetSlhsOrderOperationCompleted
            End If
            ' The order call runs in the background; its outcome arrives via
            ' OnmGetSlhsOrderOperationCompleted.
            Me.InvokeAsync("mGetSlhsOrder", New Object() {iRequest}, Me.mGetSlhsOrderOperationCompleted, userState)
        End Sub

        Private Sub OnmGetSlhsOrderOperationCompleted(ByVal arg As Object)
            ' Skips building arguments without a subscriber.
            If (Not (Me.mGetSlhsOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mGetSlhsOrderCompleted.
                RaiseEvent mGetSlhsOrderCompleted(Me, New mGetSlhsOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Session operation: SessionValue is included as a SOAP header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetSlinInvoiceState", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetSlinInvoiceState(ByVal iRequest As GetSlinInvoiceState_Request) As GetSlinInvoiceState_Response
            ' The invoice state request is sent under the name mGetSlinInvoiceState.
            Dim results() As Object = Me.Invoke("mGetSlinInvoiceState", New Object() {iRequest})
            ' Invoice state response from index 0.
            Return CType(results(0),GetSlinInvoiceState_Response)
        End Function

        Public Function BeginmGetSlinInvoiceState(ByVal iRequest As GetSlinInvoiceState_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half; use EndmGetSlinInvoiceState to collect it.
            Return Me.BeginInvoke("mGetSlinInvoiceState", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetSlinInvoiceState(ByVal asyncResult As System.IAsyncResult) As GetSlinInvoiceState_Response
            ' Blocks until the call finishes and rethrows its errors.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetSlinInvoiceState_Response)
        End Function

        Public Overloads Sub mGetSlinInvoiceStateAsync(ByVal iRequest As GetSlinInvoiceState_Request)
            ' Forwards with Nothing as user state.
            Me.mGetSlinInvoiceStateAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetSlinInvoiceStateAsync(ByVal iRequest As GetSlinInvoiceState_Request, ByVal userState As Object)
            ' Delegate cached after first use.
            If (Me.mGetSlinInvoiceStateOperationCompleted Is Nothing) Then
                Me.mGetSlinInvoiceStateOperationCompleted = AddressOf Me.OnmGetSlinInvoiceStateOperationCompleted
            End If
            ' Outcome reported through mGetSlinInvoiceStateCompleted.
            Me.InvokeAsync("mGetSlinInvoiceState", New Object() {iRequest}, Me.mGetSlinInvoiceStateOperationCompleted, userState)
        End Sub

        Private Sub OnmGetSlinInvoiceStateOperationCompleted(ByVal arg As Object)
            ' No handler means no event.
            If (Not (Me.mGetSlinInvoiceStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to the invoice state subscribers.
                RaiseEvent mGetSlinInvoiceStateCompleted(Me, New mGetSlinInvoiceStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The SOAPAction text is split over two lines with string concatenation; the joined value
        ''' is one continuous action name. Like the other session operations, this one sends
        ''' SessionValue as a SOAP header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mGetStadRelationWeeksheetPartAnimalMo"& _ 
            "vement", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetStadRelationWeeksheetPartAnimalMovement(ByVal iRequest As GetStadRelationWeeksheetPartAnimalLoss_Request) As GetStadRelationWeeksheetPartAnimalLoss_Response
            ' The operation name given to Invoke uses the movement name, while the request and
            ' response types carry the AnimalLoss name. The types decide which XML is written and
            ' read, and the name string decides which method's SOAP metadata is used.
            Dim results() As Object = Me.Invoke("mGetStadRelationWeeksheetPartAnimalMovement", New Object() {iRequest})
            ' The response at index 0 is cast to the AnimalLoss response type.
            Return CType(results(0),GetStadRelationWeeksheetPartAnimalLoss_Response)
        End Function

        Public Function BeginmGetStadRelationWeeksheetPartAnimalMovement(ByVal iRequest As GetStadRelationWeeksheetPartAnimalLoss_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half; the same operation name string is used here.
            Return Me.BeginInvoke("mGetStadRelationWeeksheetPartAnimalMovement", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetStadRelationWeeksheetPartAnimalMovement(ByVal asyncResult As System.IAsyncResult) As GetStadRelationWeeksheetPartAnimalLoss_Response
            ' Waits for the call and returns the AnimalLoss response type.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetStadRelationWeeksheetPartAnimalLoss_Response)
        End Function

        Public Overloads Sub mGetStadRelationWeeksheetPartAnimalMovementAsync(ByVal iRequest As GetStadRelationWeeksheetPartAnimalLoss_Request)
            ' Forwards with Nothing as user state.
            Me.mGetStadRelationWeeksheetPartAnimalMovementAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mGetStadRelationWeeksheetPartAnimalMovementAsync(ByVal iRequest As GetStadRelationWeeksheetPartAnimalLoss_Request, ByVal userState As Object)
            ' Lazily creates this operation's completion delegate.
            If (Me.mGetStadRelationWeeksheetPartAnimalMovementOperationCompleted Is Nothing) Then
                Me.mGetStadRelationWeeksheetPartAnimalMovementOperationCompleted = AddressOf Me.OnmGetStadRelationWeeksheetPartAnimalMovementOperationCompleted
            End If
            ' The event-style call completes through
            ' OnmGetStadRelationWeeksheetPartAnimalMovementOperationCompleted.
            Me.InvokeAsync("mGetStadRelationWeeksheetPartAnimalMovement", New Object() {iRequest}, Me.mGetStadRelationWeeksheetPartAnimalMovementOperationCompleted, userState)
        End Sub

        Private Sub OnmGetStadRelationWeeksheetPartAnimalMovementOperationCompleted(ByVal arg As Object)
            ' Returns without raising when no handler is attached.
            If (Not (Me.mGetStadRelationWeeksheetPartAnimalMovementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the movement Completed event with the copied completion data.
                RaiseEvent mGetStadRelationWeeksheetPartAnimalMovementCompleted(Me, New mGetStadRelationWeeksheetPartAnimalMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Availability call with the wrapped binding and no session header, so the request carries
        ''' no SessionValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://x.portal.dalnora.nl/Webservice/mIsAvailable", RequestNamespace:="http://x.portal.dalnora.nl/Webservice", ResponseNamespace:="http://x.portal.dalnora.nl/Webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mIsAvailable(ByVal iRequest As IsAvailable_Request) As IsAvailable_Response
            ' A blocking call that throws if the service cannot be reached or returns a fault.
            Dim results() As Object = Me.Invoke("mIsAvailable", New Object() {iRequest})
            ' Availability response from index 0.
            Return CType(results(0),IsAvailable_Response)
        End Function

        Public Function BeginmIsAvailable(ByVal iRequest As IsAvailable_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the availability call.
            Return Me.BeginInvoke("mIsAvailable", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmIsAvailable(ByVal asyncResult As System.IAsyncResult) As IsAvailable_Response
            ' Waits for the availability call and rethrows its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),IsAvailable_Response)
        End Function

        Public Overloads Sub mIsAvailableAsync(ByVal iRequest As IsAvailable_Request)
            ' Forwards with Nothing as user state.
            Me.mIsAvailableAsync(iRequest, Nothing)
        End Sub

        Public Overloads Sub mIsAvailableAsync(ByVal iRequest As IsAvailable_Request, ByVal userState As Object)
            ' Delegate created on the first event-style availability call.
            If (Me.mIsAvailableOperationCompleted Is Nothing) Then
                Me.mIsAvailableOperationCompleted = AddressOf Me.OnmIsAvailableOperationCompleted
            End If
            ' Outcome reported through mIsAvailableCompleted.
            Me.InvokeAsync("mIsAvailable", New Object() {iRequest}, Me.mIsAvailableOperationCompleted, userState)
        End Sub

        Private Sub OnmIsAvailableOperationCompleted(ByVal arg As Object)
            ' Dropped when no one subscribed.
            If (Not (Me.mIsAvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mIsAvailableCompleted; a failed or cancelled call shows up in Error or
                ' Cancelled and not as an exception.
                RaiseEvent mIsAvailableCompleted(Me, New mIsAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
