' Calls a remote SOAP web service over HTTP by wrapping each of its operations in a typed Visual
' Basic method, and the inherited SoapHttpClientProtocol code builds and reads the
' document-literal XML. Each operation comes in three forms: a blocking call, a Begin method that
' starts the exchange in the background, and an End method that collects its result. The Begin and
' End methods carry no SOAP attributes of their own; they borrow them from the blocking method
' whose name they pass as a string. Import operations send one document and get back an
' InteractionResult, while Export operations send one request object and get back a typed export
' document. The only shared state is the instance's endpoint address and its other inherited
' connection settings, which the constructor sets and every call reads.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these thin wrappers.
    ''' DesignerCategory("code") keeps the designer from opening the class as a design surface.
    ''' WebServiceBinding names the binding and namespace that the per-method SOAP attributes belong
    ''' to. Inheriting SoapHttpClientProtocol supplies Url, Timeout, Credentials, Invoke,
    ''' BeginInvoke and EndInvoke, so the class declares no fields of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Sanitel_SanitelServices", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices")>  _
    Public Class Sanitel_SanitelServices
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The constructor sets only the endpoint. Credentials, Proxy, Timeout and client
        ''' certificates keep their inherited defaults, so a caller that needs authentication or a
        ''' longer wait must set them on the instance before the first call.
        ''' </summary>
        Public Sub New()
            ' The base constructor has to run before Url is assigned, because Url is an inherited
            ' property initialised by that constructor.
            MyBase.New
            ' Every call from this instance posts to this fixed HTTPS address. Assigning Url after
            ' construction redirects all later calls from the instance and leaves the per-method
            ' attributes untouched, because the SOAPAction values and namespaces do not depend on
            ' the address.
            Me.Url = "https://qas.sanitel.be/int/QAS_Sanitel_ExtInterfacingSvcs_v2/SanitelServices.asmx"
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header ends in ImportOrder, and the request wrapper element goes in the
        ''' ImportOrder/Request namespace. Literal use with Wrapped style writes the single argument
        ''' as a child element named OrderImport, in the OrderImportSchema namespace given on the
        ''' parameter. The reply is read from the ImportOrder/Response wrapper, and its
        ''' InteractionResult child becomes the return value. The parameter name is the element
        ''' name, so renaming the parameter changes the XML on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportOrder", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportOrder/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportOrder/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportOrder(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/OrderImportSchema")> ByVal OrderImport As OrderImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' Invoke looks up this method's SOAP metadata by the name in the first argument,
            ' serializes the object array in order against the parameter list, posts it and blocks
            ' until the reply is read. A SOAP fault from the server surfaces here as a
            ' SoapException and a transport failure as a WebException. The string must stay equal
            ' to the method name, or the lookup fails at run time.
            Dim results() As Object = Me.Invoke("ImportOrder", New Object() {OrderImport})
            ' With no ByRef parameters, the result array holds only the return value, at index 0.
            ' A Nothing at that index passes through CType as Nothing, so callers should check the
            ' result before reading its members.
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Starts the same ImportOrder exchange without blocking and returns at once. BeginInvoke
        ''' reads its metadata from the ImportOrder method named in the string and runs callback,
        ''' which may be Nothing, when the reply arrives. It stores asyncState in the returned
        ''' IAsyncResult's AsyncState so the callback can recover its context.
        ''' </summary>
        Public Function BeginImportOrder(ByVal OrderImport As OrderImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportOrder", New Object() {OrderImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginImportOrder returned on this same instance.
        ''' EndInvoke waits if the exchange is still running and rethrows any SOAP or transport
        ''' error, so failures of the background call only appear when this method runs.
        ''' </summary>
        Public Function EndImportOrder(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the InteractionResult read from the reply, exactly as in the blocking
            ' ImportOrder.
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Follows the ImportOrder layout. The action and wrapper namespaces end in
        ''' ImportAnimalNotification, and the argument travels as an AnimalNotificationImport
        ''' element in the AnimalNotificationImportSchema namespace. The InteractionResult reply
        ''' element uses one namespace shared by all twenty Import operations, so the same
        ''' InteractionResult type decodes each of their replies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportAnimalNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportAnimalNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportAnimalNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportAnimalNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalNotificationImportSchema")> ByVal AnimalNotificationImport As AnimalNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' Passing a neighbouring operation's name here would serialize the argument under that
            ' other method's metadata, so this string must match the enclosing method name
            ' exactly.
            Dim results() As Object = Me.Invoke("ImportAnimalNotification", New Object() {AnimalNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The asyncState object never reaches the server. It only comes back to the caller through
        ''' AsyncState on the returned IAsyncResult, and it may be Nothing when no context is
        ''' needed.
        ''' </summary>
        Public Function BeginImportAnimalNotification(ByVal AnimalNotificationImport As AnimalNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportAnimalNotification", New Object() {AnimalNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' An IAsyncResult from an Export Begin method would make the CType cast throw
        ''' InvalidCastException. One from another Import Begin method would cast without error and
        ''' be mistaken for this operation's answer, so pair this only with
        ''' BeginImportAnimalNotification.
        ''' </summary>
        Public Function EndImportAnimalNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends its ChangeNotificationImport argument in the ChangeNotificationImportSchema
        ''' namespace. Across the Import operations only the action, the two wrapper namespaces and
        ''' the argument element change, which is why they all share one body pattern.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportChangeNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationImportSchema")> ByVal ChangeNotificationImport As ChangeNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' Invoke blocks the calling thread for the whole round trip, bounded by the inherited
            ' Timeout. Callers that must stay responsive can use the Begin and End pair below
            ' instead.
            Dim results() As Object = Me.Invoke("ImportChangeNotification", New Object() {ChangeNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The callback may run on a different thread from the one that called this method. Code in
        ''' it that touches thread-bound objects must marshal back to their thread itself.
        ''' </summary>
        Public Function BeginImportChangeNotification(ByVal ChangeNotificationImport As ChangeNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportChangeNotification", New Object() {ChangeNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this before the exchange finishes blocks until the reply is read. Calling it
        ''' straight after BeginImportChangeNotification therefore waits just as long as the
        ''' blocking method would.
        ''' </summary>
        Public Function EndImportChangeNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The SOAPAction and both wrapper namespaces say ImportChangeMeatQuality, while the method
        ''' is named ImportChangeAnimalMeatQuality. The attribute values decide the action and
        ''' namespaces on the wire. No request element name is set, so the wrapper element takes its
        ''' name from the method. The argument is a ChangeMeatQualityImport element in the
        ''' ChangeMeatQualityImportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeMeatQuality", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeMeatQuality/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeMeatQuality/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportChangeAnimalMeatQuality(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeMeatQualityImportSchema")> ByVal ChangeMeatQualityImport As ChangeMeatQualityImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' The string is the method name, not the action name, because Invoke resolves metadata
            ' by method name. Renaming this method means changing this string and the one in
            ' BeginImportChangeAnimalMeatQuality together.
            Dim results() As Object = Me.Invoke("ImportChangeAnimalMeatQuality", New Object() {ChangeMeatQualityImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Uses the same method-name string as the blocking call, so both routes send the
        ''' ImportChangeMeatQuality action.
        ''' </summary>
        Public Function BeginImportChangeAnimalMeatQuality(ByVal ChangeMeatQualityImport As ChangeMeatQualityImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportChangeAnimalMeatQuality", New Object() {ChangeMeatQualityImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The InteractionResult is decoded from the ImportChangeMeatQuality/Response wrapper named
        ''' on the blocking method's attribute.
        ''' </summary>
        Public Function EndImportChangeAnimalMeatQuality(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Keeps the action, the wrapper namespaces and the method name aligned, unlike the
        ''' meat-quality operation above. Its argument is a ChangeProductionQualityImport element in
        ''' the ChangeProductionQualityImportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeProductionQuality", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeProductionQuality/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportChangeProductionQuality/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportChangeProductionQuality(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeProductionQualityImportSchema")> ByVal ChangeProductionQualityImport As ChangeProductionQualityImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportChangeProductionQuality", New Object() {ChangeProductionQualityImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Each call returns its own IAsyncResult, which identifies that one exchange. Keep it so
        ''' it can be handed to EndImportChangeProductionQuality to collect the matching reply.
        ''' </summary>
        Public Function BeginImportChangeProductionQuality(ByVal ChangeProductionQualityImport As ChangeProductionQualityImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportChangeProductionQuality", New Object() {ChangeProductionQualityImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors raised while the request was in flight, such as a SOAP fault or a timeout, are
        ''' rethrown here and not in the callback. A callback that calls this method should wrap the
        ''' call in its own error handling.
        ''' </summary>
        Public Function EndImportChangeProductionQuality(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Posts an InventoryNotificationImport element in the InventoryNotificationImportSchema
        ''' namespace inside the ImportInventoryNotification request wrapper. The server's answer
        ''' arrives as an InteractionResult document. A SOAP fault instead raises an exception, and
        ''' no value is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportInventoryNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportInventoryNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportInventoryNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportInventoryNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/InventoryNotificationImportSchema")> ByVal InventoryNotificationImport As InventoryNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' The argument array has one slot because the method has one parameter. Its order must
            ' follow the parameter list, which matters if a parameter is ever added to this
            ' signature.
            Dim results() As Object = Me.Invoke("ImportInventoryNotification", New Object() {InventoryNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The inherited Abort method cancels outstanding requests on this instance. An aborted
        ''' exchange reports its failure when EndImportInventoryNotification is called.
        ''' </summary>
        Public Function BeginImportInventoryNotification(ByVal InventoryNotificationImport As InventoryNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportInventoryNotification", New Object() {InventoryNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result index 0 is the InteractionResult. There are no ByRef parameters, so the array has
        ''' no further entries.
        ''' </summary>
        Public Function EndImportInventoryNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Wraps a MovementNotificationImport element in the MovementNotificationImportSchema
        ''' namespace. It is a separate operation from ExportMovementNotification further down,
        ''' which sends a request object and returns a MovementNotificationExport in place of an
        ''' InteractionResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportMovementNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportMovementNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportMovementNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportMovementNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationImportSchema")> ByVal MovementNotificationImport As MovementNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportMovementNotification", New Object() {MovementNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is started. The IAsyncResult's IsCompleted and
        ''' AsyncWaitHandle can be polled or waited on instead of supplying a callback.
        ''' </summary>
        Public Function BeginImportMovementNotification(ByVal MovementNotificationImport As MovementNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportMovementNotification", New Object() {MovementNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the exchange begun by BeginImportMovementNotification and casts its single
        ''' result to InteractionResult.
        ''' </summary>
        Public Function EndImportMovementNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a PopulationNotificationImport element in the PopulationNotificationImportSchema
        ''' namespace under the ImportPopulationNotification action and wrappers. The parameter name
        ''' is the element name, so renaming PopulationNotificationImport in this signature changes
        ''' the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportPopulationNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportPopulationNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportPopulationNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportPopulationNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PopulationNotificationImportSchema")> ByVal PopulationNotificationImport As PopulationNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportPopulationNotification", New Object() {PopulationNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' This Begin method has no attributes of its own. The action, namespaces and element names
        ''' come from the blocking ImportPopulationNotification, which the string names.
        ''' </summary>
        Public Function BeginImportPopulationNotification(ByVal PopulationNotificationImport As PopulationNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportPopulationNotification", New Object() {PopulationNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the InteractionResult for the exchange identified by asyncResult. Any exception
        ''' stored for that exchange is thrown from this call.
        ''' </summary>
        Public Function EndImportPopulationNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a ProductionUnitNotificationImport element in the
        ''' ProductionUnitNotificationImportSchema namespace. ExportProductionUnit and
        ''' ExportProductionUnitOverview further down are separate operations that take request
        ''' objects and return export documents.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportProductionUnitNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportProductionUnitNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportProductionUnitNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportProductionUnitNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitNotificationImportSchema")> ByVal ProductionUnitNotificationImport As ProductionUnitNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportProductionUnitNotification", New Object() {ProductionUnitNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Starts ImportProductionUnitNotification in the background. The string must match the
        ''' blocking method's name, just as in its Invoke call.
        ''' </summary>
        Public Function BeginImportProductionUnitNotification(ByVal ProductionUnitNotificationImport As ProductionUnitNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportProductionUnitNotification", New Object() {ProductionUnitNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the reply has not yet arrived, then returns it as an InteractionResult.
        ''' </summary>
        Public Function EndImportProductionUnitNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a RiskNotificationImport element in the RiskNotificationImportSchema namespace and
        ''' returns an InteractionResult. The risk exports further down, ExportAnimalRisk and
        ''' ExportSanitaryUnitRisk, use their own request types and reply documents.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportRiskNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportRiskNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportRiskNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportRiskNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RiskNotificationImportSchema")> ByVal RiskNotificationImport As RiskNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportRiskNotification", New Object() {RiskNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The callback receives the same IAsyncResult this method returns, so it can pass that
        ''' object straight to EndImportRiskNotification.
        ''' </summary>
        Public Function BeginImportRiskNotification(ByVal RiskNotificationImport As RiskNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportRiskNotification", New Object() {RiskNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing if index 0 is Nothing, since CType performs no null check of its own.
        ''' </summary>
        Public Function EndImportRiskNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The parameter namespace ends in TreatmentNotificationImport, without the Schema suffix
        ''' carried by the earlier Import parameters. XML namespaces compare as exact strings, so
        ''' making them uniform here would change the namespace of the element on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportTreatmentNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportTreatmentNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportTreatmentNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportTreatmentNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/TreatmentNotificationImport")> ByVal TreatmentNotificationImport As TreatmentNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' Like every blocking call here, Invoke runs on the caller's thread and throws on a
            ' SOAP fault, so the return statement below is only reached after a readable reply.
            Dim results() As Object = Me.Invoke("ImportTreatmentNotification", New Object() {TreatmentNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Starts ImportTreatmentNotification without waiting. The asyncState given here is what
        ''' AsyncState returns inside the callback.
        ''' </summary>
        Public Function BeginImportTreatmentNotification(ByVal TreatmentNotificationImport As TreatmentNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportTreatmentNotification", New Object() {TreatmentNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called once per BeginImportTreatmentNotification to obtain the result or the
        ''' stored error of that exchange.
        ''' </summary>
        Public Function EndImportTreatmentNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Shares the suffix pattern of the treatment operation: the RetaggingNotificationImport
        ''' element sits in a namespace ending in RetaggingNotificationImport. Its action and
        ''' wrappers end in ImportRetaggingNotification.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportRetaggingNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportRetaggingNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportRetaggingNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportRetaggingNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationImport")> ByVal RetaggingNotificationImport As RetaggingNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportRetaggingNotification", New Object() {RetaggingNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Background form of ImportRetaggingNotification. Nothing is validated before the request
        ''' is queued, so a bad argument only surfaces later.
        ''' </summary>
        Public Function BeginImportRetaggingNotification(ByVal RetaggingNotificationImport As RetaggingNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportRetaggingNotification", New Object() {RetaggingNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the reply's single value to InteractionResult. The Import methods all return that
        ''' same type, so the cast cannot tell their replies apart.
        ''' </summary>
        Public Function EndImportRetaggingNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends an AnimalPassportImport element in a namespace ending in AnimalPassportImport,
        ''' again without the Schema suffix. The action and wrappers end in ImportAnimalPassport.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportAnimalPassport", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportAnimalPassport/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportAnimalPassport/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportAnimalPassport(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalPassportImport")> ByVal AnimalPassportImport As AnimalPassportImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportAnimalPassport", New Object() {AnimalPassportImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The callback and state work exactly as for the other Begin methods. Only the string,
        ''' which selects ImportAnimalPassport's metadata, differs.
        ''' </summary>
        Public Function BeginImportAnimalPassport(ByVal AnimalPassportImport As AnimalPassportImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportAnimalPassport", New Object() {AnimalPassportImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the InteractionResult of the passport import begun with
        ''' BeginImportAnimalPassport.
        ''' </summary>
        Public Function EndImportAnimalPassport(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a StatusUpdateNotificationImport element in a namespace ending in
        ''' StatusUpdateNotificationImport, under the ImportStatusUpdateNotification action and
        ''' request wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportStatusUpdateNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportStatusUpdateNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportStatusUpdateNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportStatusUpdateNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/StatusUpdateNotificationImport")> ByVal StatusUpdateNotificationImport As StatusUpdateNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportStatusUpdateNotification", New Object() {StatusUpdateNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Returns an IAsyncResult at once. The network exchange continues after this method has
        ''' returned.
        ''' </summary>
        Public Function BeginImportStatusUpdateNotification(ByVal StatusUpdateNotificationImport As StatusUpdateNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportStatusUpdateNotification", New Object() {StatusUpdateNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the status update exchange. A fault raised by the server during it is thrown here
        ''' as a SoapException.
        ''' </summary>
        Public Function EndImportStatusUpdateNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a MarkingSeriesImport element in the MarkingSeriesImport namespace.
        ''' ExportMarkingSeriesOverview further down is a separate operation with its own request
        ''' and reply types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportMarkingSeries", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportMarkingSeries/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportMarkingSeries/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportMarkingSeries(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesImport")> ByVal MarkingSeriesImport As MarkingSeriesImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportMarkingSeries", New Object() {MarkingSeriesImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Starts ImportMarkingSeries in the background using the blocking method's attributes.
        ''' </summary>
        Public Function BeginImportMarkingSeries(ByVal MarkingSeriesImport As MarkingSeriesImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportMarkingSeries", New Object() {MarkingSeriesImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the InteractionResult for the marking series exchange.
        ''' </summary>
        Public Function EndImportMarkingSeries(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a SlaughterFileImport element in the SlaughterFileImport namespace.
        ''' ExportSlaughterFile further down uses the same name stem, but its action, request type
        ''' and reply namespace differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterFile", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterFile/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterFile/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportSlaughterFile(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileImport")> ByVal SlaughterFileImport As SlaughterFileImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportSlaughterFile", New Object() {SlaughterFileImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Background form of ImportSlaughterFile. The IAsyncResult returned here is the only
        ''' handle to the exchange.
        ''' </summary>
        Public Function BeginImportSlaughterFile(ByVal SlaughterFileImport As SlaughterFileImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportSlaughterFile", New Object() {SlaughterFileImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The cast expects InteractionResult. An IAsyncResult from BeginExportSlaughterFile would
        ''' fail here, because that exchange yields a SlaughterFileExport.
        ''' </summary>
        Public Function EndImportSlaughterFile(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Sends a SlaughterInfoImport element in the SlaughterInfoImport namespace, under the
        ''' ImportSlaughterInfo action and wrappers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterInfo", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterInfo/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterInfo/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportSlaughterInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterInfoImport")> ByVal SlaughterInfoImport As SlaughterInfoImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportSlaughterInfo", New Object() {SlaughterInfoImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Starts ImportSlaughterInfo without blocking. The callback is invoked when the reply has
        ''' been received or the exchange has failed.
        ''' </summary>
        Public Function BeginImportSlaughterInfo(ByVal SlaughterInfoImport As SlaughterInfoImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportSlaughterInfo", New Object() {SlaughterInfoImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the InteractionResult of the slaughter info exchange, or rethrows its error.
        ''' </summary>
        Public Function EndImportSlaughterInfo(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The parameter is named SlaughterDetailInfoImport, shorter than the method name, and that
        ''' name becomes the element on the wire. The element sits in a namespace ending in
        ''' SlaughterDetailInfoImport, while the action and wrappers use the full
        ''' ImportSlaughterDetailInfoForAnimalGroup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterDetailInfoForAnimalGroup", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterDetailInfoForAnimalGroup/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportSlaughterDetailInfoForAnimalGroup/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportSlaughterDetailInfoForAnimalGroup(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterDetailInfoImport")> ByVal SlaughterDetailInfoImport As SlaughterDetailInfoImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            ' The string is the full method name, not the shorter parameter or namespace name,
            ' because Invoke resolves by method name.
            Dim results() As Object = Me.Invoke("ImportSlaughterDetailInfoForAnimalGroup", New Object() {SlaughterDetailInfoImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Uses the same full method name as the blocking call to pick up its attributes.
        ''' </summary>
        Public Function BeginImportSlaughterDetailInfoForAnimalGroup(ByVal SlaughterDetailInfoImport As SlaughterDetailInfoImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportSlaughterDetailInfoForAnimalGroup", New Object() {SlaughterDetailInfoImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the InteractionResult of the animal-group detail import.
        ''' </summary>
        Public Function EndImportSlaughterDetailInfoForAnimalGroup(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Returns to the Schema suffix: the FoodChainNotificationImport element sits in the
        ''' FoodChainNotificationImportSchema namespace, under the ImportFoodChainNotification
        ''' action and wrappers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportFoodChainNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportFoodChainNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportFoodChainNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFoodChainNotification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FoodChainNotificationImportSchema")> ByVal FoodChainNotificationImport As FoodChainNotificationImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportFoodChainNotification", New Object() {FoodChainNotificationImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Background form of ImportFoodChainNotification. The callback and asyncState are passed
        ''' through unchanged.
        ''' </summary>
        Public Function BeginImportFoodChainNotification(ByVal FoodChainNotificationImport As FoodChainNotificationImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportFoodChainNotification", New Object() {FoodChainNotificationImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the InteractionResult of the food chain exchange.
        ''' </summary>
        Public Function EndImportFoodChainNotification(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The last Import operation. It sends a StreetImport element in the StreetImportSchema
        ''' namespace and returns an InteractionResult, in the same wrapped literal layout as the
        ''' other Import operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportStreet", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportStreet/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ImportStreet/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportStreet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/StreetImportSchema")> ByVal StreetImport As StreetImport) As <System.Xml.Serialization.XmlElementAttribute("InteractionResult", [Namespace]:="http://Sanitel.EAI/SanitelRepository/InteractionResult")> InteractionResult
            Dim results() As Object = Me.Invoke("ImportStreet", New Object() {StreetImport})
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' Starts ImportStreet in the background and returns its IAsyncResult.
        ''' </summary>
        Public Function BeginImportStreet(ByVal StreetImport As StreetImport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportStreet", New Object() {StreetImport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the InteractionResult for the street import.
        ''' </summary>
        Public Function EndImportStreet(ByVal asyncResult As System.IAsyncResult) As InteractionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),InteractionResult)
        End Function
        
        ''' <summary>
        ''' The first Export operation. Its parameter carries no XmlElementAttribute, so
        ''' AnimalMovementNotificationOverviewExportRequest is written with no namespace of its own
        ''' and falls under the request wrapper's namespace. The reply element
        ''' AnimalMovementNotificationOverviewExport is read from the
        ''' AnimalMovementNotificationOverviewExportSchema namespace named on the return attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalMovementNotificationOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalMovementNotificationOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalMovementNotificationOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAnimalMovementNotificationOverview(ByVal AnimalMovementNotificationOverviewExportRequest As AnimalMovementNotificationOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AnimalMovementNotificationOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalMovementNotificationOverviewExportSchema")> AnimalMovementNotificationOverviewExport
            Dim results() As Object = Me.Invoke("ExportAnimalMovementNotificationOverview", New Object() {AnimalMovementNotificationOverviewExportRequest})
            ' The cast target must match the type named on the return attribute. The result is a
            ' typed export document, not an InteractionResult.
            Return CType(results(0),AnimalMovementNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts the overview export without blocking. Nothing in the reply is available until the
        ''' matching End method is called.
        ''' </summary>
        Public Function BeginExportAnimalMovementNotificationOverview(ByVal AnimalMovementNotificationOverviewExportRequest As AnimalMovementNotificationOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAnimalMovementNotificationOverview", New Object() {AnimalMovementNotificationOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the reply to AnimalMovementNotificationOverviewExport. Passing a handle from any
        ''' other Begin method gives a result of the wrong type and an InvalidCastException.
        ''' </summary>
        Public Function EndExportAnimalMovementNotificationOverview(ByVal asyncResult As System.IAsyncResult) As AnimalMovementNotificationOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AnimalMovementNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends an AnimalOverviewExportRequest element under the ExportAnimalOverview wrappers and
        ''' reads an AnimalOverviewExport element from the AnimalOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAnimalOverview(ByVal AnimalOverviewExportRequest As AnimalOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AnimalOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalOverviewExportSchema")> AnimalOverviewExport
            Dim results() As Object = Me.Invoke("ExportAnimalOverview", New Object() {AnimalOverviewExportRequest})
            Return CType(results(0),AnimalOverviewExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportAnimalOverview.
        ''' </summary>
        Public Function BeginExportAnimalOverview(ByVal AnimalOverviewExportRequest As AnimalOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAnimalOverview", New Object() {AnimalOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AnimalOverviewExport, or Nothing if the reply held no value at index 0.
        ''' </summary>
        Public Function EndExportAnimalOverview(ByVal asyncResult As System.IAsyncResult) As AnimalOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AnimalOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends an AnimalExternalLabsExportRequest element and reads an AnimalExternalLabsExport
        ''' element from the AnimalExternalLabsExportSchema namespace, with action and wrappers
        ''' ending in ExportAnimalExternalLabs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalExternalLabs", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalExternalLabs/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalExternalLabs/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAnimalExternalLabs(ByVal AnimalExternalLabsExportRequest As AnimalExternalLabsExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AnimalExternalLabsExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExportSchema")> AnimalExternalLabsExport
            Dim results() As Object = Me.Invoke("ExportAnimalExternalLabs", New Object() {AnimalExternalLabsExportRequest})
            Return CType(results(0),AnimalExternalLabsExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportAnimalExternalLabs using the blocking method's metadata.
        ''' </summary>
        Public Function BeginExportAnimalExternalLabs(ByVal AnimalExternalLabsExportRequest As AnimalExternalLabsExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAnimalExternalLabs", New Object() {AnimalExternalLabsExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AnimalExternalLabsExport of the finished exchange.
        ''' </summary>
        Public Function EndExportAnimalExternalLabs(ByVal asyncResult As System.IAsyncResult) As AnimalExternalLabsExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AnimalExternalLabsExport)
        End Function
        
        ''' <summary>
        ''' Sends an AnimalExportRequest element and returns an AnimalExport element from the
        ''' AnimalExportSchema namespace. ExportAnimalBasicData below returns the same element type
        ''' from the same namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimal", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimal/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimal/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAnimal(ByVal AnimalExportRequest As AnimalExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AnimalExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportSchema")> AnimalExport
            Dim results() As Object = Me.Invoke("ExportAnimal", New Object() {AnimalExportRequest})
            Return CType(results(0),AnimalExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportAnimal. The returned handle must go to EndExportAnimal.
        ''' </summary>
        Public Function BeginExportAnimal(ByVal AnimalExportRequest As AnimalExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAnimal", New Object() {AnimalExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A handle from BeginExportAnimalBasicData would also cast to AnimalExport here, because
        ''' both operations return that type.
        ''' </summary>
        Public Function EndExportAnimal(ByVal asyncResult As System.IAsyncResult) As AnimalExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AnimalExport)
        End Function
        
        ''' <summary>
        ''' Sends an AnimalRiskExportRequest element and reads an AnimalRiskExport element from the
        ''' AnimalRiskExportSchema namespace, with action and wrappers ending in ExportAnimalRisk.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalRisk", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalRisk/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalRisk/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAnimalRisk(ByVal AnimalRiskExportRequest As AnimalRiskExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AnimalRiskExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalRiskExportSchema")> AnimalRiskExport
            Dim results() As Object = Me.Invoke("ExportAnimalRisk", New Object() {AnimalRiskExportRequest})
            Return CType(results(0),AnimalRiskExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportAnimalRisk in the background.
        ''' </summary>
        Public Function BeginExportAnimalRisk(ByVal AnimalRiskExportRequest As AnimalRiskExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAnimalRisk", New Object() {AnimalRiskExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AnimalRiskExport, rethrowing any fault raised during the exchange.
        ''' </summary>
        Public Function EndExportAnimalRisk(ByVal asyncResult As System.IAsyncResult) As AnimalRiskExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AnimalRiskExport)
        End Function
        
        ''' <summary>
        ''' The request wrapper namespace ends in ExportAnimalBasicData/Request, but the response
        ''' namespace ends in ExportAnimal/Response, the same as ExportAnimal. The reply element is
        ''' AnimalExport in the AnimalExportSchema namespace. Changing the response namespace here
        ''' to follow the method name would change which wrapper the reply is read from.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalBasicData", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimalBasicData/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAnimal/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAnimalBasicData(ByVal AnimalBasicDataExportRequest As AnimalBasicDataExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AnimalExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportSchema")> AnimalExport
            ' The string selects this method's metadata, including the ExportAnimal/Response
            ' namespace set on its attribute.
            Dim results() As Object = Me.Invoke("ExportAnimalBasicData", New Object() {AnimalBasicDataExportRequest})
            Return CType(results(0),AnimalExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportAnimalBasicData, using the attributes of the blocking method
        ''' above.
        ''' </summary>
        Public Function BeginExportAnimalBasicData(ByVal AnimalBasicDataExportRequest As AnimalBasicDataExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAnimalBasicData", New Object() {AnimalBasicDataExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns an AnimalExport, the same type EndExportAnimal returns.
        ''' </summary>
        Public Function EndExportAnimalBasicData(ByVal asyncResult As System.IAsyncResult) As AnimalExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AnimalExport)
        End Function
        
        ''' <summary>
        ''' Sends a ChangeNotificationOverviewExportRequest element and reads a
        ''' ChangeNotificationOverviewExport element from the ChangeNotificationOverviewExportSchema
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportChangeNotificationOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportChangeNotificationOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportChangeNotificationOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportChangeNotificationOverview(ByVal ChangeNotificationOverviewExportRequest As ChangeNotificationOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("ChangeNotificationOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationOverviewExportSchema")> ChangeNotificationOverviewExport
            Dim results() As Object = Me.Invoke("ExportChangeNotificationOverview", New Object() {ChangeNotificationOverviewExportRequest})
            Return CType(results(0),ChangeNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts the change notification overview export without blocking.
        ''' </summary>
        Public Function BeginExportChangeNotificationOverview(ByVal ChangeNotificationOverviewExportRequest As ChangeNotificationOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportChangeNotificationOverview", New Object() {ChangeNotificationOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ChangeNotificationOverviewExport for the exchange identified by asyncResult.
        ''' </summary>
        Public Function EndExportChangeNotificationOverview(ByVal asyncResult As System.IAsyncResult) As ChangeNotificationOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ChangeNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a FacilityOverviewExportRequest element and reads a FacilityOverviewExport element
        ''' from the FacilityOverviewExportSchema namespace, under ExportFacilityOverview wrappers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportFacilityOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportFacilityOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportFacilityOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportFacilityOverview(ByVal FacilityOverviewExportRequest As FacilityOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("FacilityOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/FacilityOverviewExportSchema")> FacilityOverviewExport
            Dim results() As Object = Me.Invoke("ExportFacilityOverview", New Object() {FacilityOverviewExportRequest})
            Return CType(results(0),FacilityOverviewExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportFacilityOverview.
        ''' </summary>
        Public Function BeginExportFacilityOverview(ByVal FacilityOverviewExportRequest As FacilityOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportFacilityOverview", New Object() {FacilityOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the FacilityOverviewExport, or Nothing when index 0 is Nothing.
        ''' </summary>
        Public Function EndExportFacilityOverview(ByVal asyncResult As System.IAsyncResult) As FacilityOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),FacilityOverviewExport)
        End Function
        
        ''' <summary>
        ''' Separate from ExportAnimalMovementNotificationOverview above: this sends a
        ''' MovementNotificationOverviewExportRequest and reads a MovementNotificationOverviewExport
        ''' element from the MovementNotificationOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMovementNotificationOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMovementNotificationOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMovementNotificationOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportMovementNotificationOverview(ByVal MovementNotificationOverviewExportRequest As MovementNotificationOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("MovementNotificationOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationOverviewExportSchema")> MovementNotificationOverviewExport
            Dim results() As Object = Me.Invoke("ExportMovementNotificationOverview", New Object() {MovementNotificationOverviewExportRequest})
            Return CType(results(0),MovementNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportMovementNotificationOverview. The string must not be confused with the
        ''' animal movement overview name.
        ''' </summary>
        Public Function BeginExportMovementNotificationOverview(ByVal MovementNotificationOverviewExportRequest As MovementNotificationOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportMovementNotificationOverview", New Object() {MovementNotificationOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the MovementNotificationOverviewExport for this exchange.
        ''' </summary>
        Public Function EndExportMovementNotificationOverview(ByVal asyncResult As System.IAsyncResult) As MovementNotificationOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),MovementNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a NotificationOverviewExportRequest element and reads a NotificationOverviewExport
        ''' element from the NotificationOverviewExportSchema namespace, with action and wrappers
        ''' ending in ExportNotificationOverview.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportNotificationOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportNotificationOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportNotificationOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportNotificationOverview(ByVal NotificationOverviewExportRequest As NotificationOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("NotificationOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/NotificationOverviewExportSchema")> NotificationOverviewExport
            Dim results() As Object = Me.Invoke("ExportNotificationOverview", New Object() {NotificationOverviewExportRequest})
            Return CType(results(0),NotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportNotificationOverview.
        ''' </summary>
        Public Function BeginExportNotificationOverview(ByVal NotificationOverviewExportRequest As NotificationOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportNotificationOverview", New Object() {NotificationOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the NotificationOverviewExport of the finished exchange.
        ''' </summary>
        Public Function EndExportNotificationOverview(ByVal asyncResult As System.IAsyncResult) As NotificationOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),NotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a MovementNotificationExportRequest element and reads a MovementNotificationExport
        ''' element from the MovementNotificationExportSchema namespace. It is distinct from the
        ''' overview operation above and from ImportMovementNotification.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMovementNotification", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMovementNotification/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMovementNotification/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportMovementNotification(ByVal MovementNotificationExportRequest As MovementNotificationExportRequest) As <System.Xml.Serialization.XmlElementAttribute("MovementNotificationExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationExportSchema")> MovementNotificationExport
            Dim results() As Object = Me.Invoke("ExportMovementNotification", New Object() {MovementNotificationExportRequest})
            Return CType(results(0),MovementNotificationExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportMovementNotification in the background.
        ''' </summary>
        Public Function BeginExportMovementNotification(ByVal MovementNotificationExportRequest As MovementNotificationExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportMovementNotification", New Object() {MovementNotificationExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the MovementNotificationExport, rethrowing any stored transport or SOAP error.
        ''' </summary>
        Public Function EndExportMovementNotification(ByVal asyncResult As System.IAsyncResult) As MovementNotificationExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),MovementNotificationExport)
        End Function
        
        ''' <summary>
        ''' Sends a PartyOverviewExportRequest element and reads a PartyOverviewExport element from
        ''' the PartyOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportPartyOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportPartyOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportPartyOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportPartyOverview(ByVal PartyOverviewExportRequest As PartyOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("PartyOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/PartyOverviewExportSchema")> PartyOverviewExport
            Dim results() As Object = Me.Invoke("ExportPartyOverview", New Object() {PartyOverviewExportRequest})
            Return CType(results(0),PartyOverviewExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportPartyOverview.
        ''' </summary>
        Public Function BeginExportPartyOverview(ByVal PartyOverviewExportRequest As PartyOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportPartyOverview", New Object() {PartyOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the PartyOverviewExport for the exchange.
        ''' </summary>
        Public Function EndExportPartyOverview(ByVal asyncResult As System.IAsyncResult) As PartyOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PartyOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a ProductionUnitOverviewExportRequest element and reads a
        ''' ProductionUnitOverviewExport element from the ProductionUnitOverviewExportSchema
        ''' namespace. ExportProductionUnit below is the separate non-overview operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportProductionUnitOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportProductionUnitOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportProductionUnitOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportProductionUnitOverview(ByVal ProductionUnitOverviewExportRequest As ProductionUnitOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("ProductionUnitOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitOverviewExportSchema")> ProductionUnitOverviewExport
            Dim results() As Object = Me.Invoke("ExportProductionUnitOverview", New Object() {ProductionUnitOverviewExportRequest})
            Return CType(results(0),ProductionUnitOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportProductionUnitOverview without blocking.
        ''' </summary>
        Public Function BeginExportProductionUnitOverview(ByVal ProductionUnitOverviewExportRequest As ProductionUnitOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportProductionUnitOverview", New Object() {ProductionUnitOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ProductionUnitOverviewExport of the finished exchange.
        ''' </summary>
        Public Function EndExportProductionUnitOverview(ByVal asyncResult As System.IAsyncResult) As ProductionUnitOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ProductionUnitOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a ProductionUnitExportRequest element and reads a ProductionUnitExport element
        ''' from the ProductionUnitExportSchema namespace, under ExportProductionUnit wrappers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportProductionUnit", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportProductionUnit/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportProductionUnit/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportProductionUnit(ByVal ProductionUnitExportRequest As ProductionUnitExportRequest) As <System.Xml.Serialization.XmlElementAttribute("ProductionUnitExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitExportSchema")> ProductionUnitExport
            Dim results() As Object = Me.Invoke("ExportProductionUnit", New Object() {ProductionUnitExportRequest})
            Return CType(results(0),ProductionUnitExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportProductionUnit.
        ''' </summary>
        Public Function BeginExportProductionUnit(ByVal ProductionUnitExportRequest As ProductionUnitExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportProductionUnit", New Object() {ProductionUnitExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ProductionUnitExport. A handle from the overview Begin method would fail
        ''' this cast.
        ''' </summary>
        Public Function EndExportProductionUnit(ByVal asyncResult As System.IAsyncResult) As ProductionUnitExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ProductionUnitExport)
        End Function
        
        ''' <summary>
        ''' Sends a SanitaryUnitOverviewExportRequest element and reads a SanitaryUnitOverviewExport
        ''' element from the SanitaryUnitOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnitOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnitOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnitOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSanitaryUnitOverview(ByVal SanitaryUnitOverviewExportRequest As SanitaryUnitOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("SanitaryUnitOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitOverviewExportSchema")> SanitaryUnitOverviewExport
            Dim results() As Object = Me.Invoke("ExportSanitaryUnitOverview", New Object() {SanitaryUnitOverviewExportRequest})
            Return CType(results(0),SanitaryUnitOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportSanitaryUnitOverview in the background.
        ''' </summary>
        Public Function BeginExportSanitaryUnitOverview(ByVal SanitaryUnitOverviewExportRequest As SanitaryUnitOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSanitaryUnitOverview", New Object() {SanitaryUnitOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SanitaryUnitOverviewExport for this exchange.
        ''' </summary>
        Public Function EndExportSanitaryUnitOverview(ByVal asyncResult As System.IAsyncResult) As SanitaryUnitOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SanitaryUnitOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a SanitaryUnitExportRequest element and reads a SanitaryUnitExport element from
        ''' the SanitaryUnitExportSchema namespace, with action and wrappers ending in
        ''' ExportSanitaryUnit.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnit", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnit/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnit/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSanitaryUnit(ByVal SanitaryUnitExportRequest As SanitaryUnitExportRequest) As <System.Xml.Serialization.XmlElementAttribute("SanitaryUnitExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportSchema")> SanitaryUnitExport
            Dim results() As Object = Me.Invoke("ExportSanitaryUnit", New Object() {SanitaryUnitExportRequest})
            Return CType(results(0),SanitaryUnitExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportSanitaryUnit.
        ''' </summary>
        Public Function BeginExportSanitaryUnit(ByVal SanitaryUnitExportRequest As SanitaryUnitExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSanitaryUnit", New Object() {SanitaryUnitExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SanitaryUnitExport of the finished exchange.
        ''' </summary>
        Public Function EndExportSanitaryUnit(ByVal asyncResult As System.IAsyncResult) As SanitaryUnitExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SanitaryUnitExport)
        End Function
        
        ''' <summary>
        ''' The parameter's type is AgreementExportRequest, but its name is
        ''' AgreementOverviewExportRequest. The element on the wire takes the parameter name, not
        ''' the type name. The reply element AgreementOverviewExport is read from the
        ''' AgreementOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAgreementOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAgreementOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportAgreementOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportAgreementOverview(ByVal AgreementOverviewExportRequest As AgreementExportRequest) As <System.Xml.Serialization.XmlElementAttribute("AgreementOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AgreementOverviewExportSchema")> AgreementOverviewExport
            ' The argument is an AgreementExportRequest even though the element is written as
            ' AgreementOverviewExportRequest.
            Dim results() As Object = Me.Invoke("ExportAgreementOverview", New Object() {AgreementOverviewExportRequest})
            Return CType(results(0),AgreementOverviewExport)
        End Function
        
        ''' <summary>
        ''' Takes the same AgreementExportRequest type as the blocking call and reuses its metadata
        ''' through the method-name string.
        ''' </summary>
        Public Function BeginExportAgreementOverview(ByVal AgreementOverviewExportRequest As AgreementExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportAgreementOverview", New Object() {AgreementOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AgreementOverviewExport for this exchange.
        ''' </summary>
        Public Function EndExportAgreementOverview(ByVal asyncResult As System.IAsyncResult) As AgreementOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AgreementOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a LiablePartyOverviewExportRequest element and reads a LiablePartyOverviewExport
        ''' element from the LiablePartyOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportLiablePartyOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportLiablePartyOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportLiablePartyOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportLiablePartyOverview(ByVal LiablePartyOverviewExportRequest As LiablePartyOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("LiablePartyOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/LiablePartyOverviewExportSchema")> LiablePartyOverviewExport
            Dim results() As Object = Me.Invoke("ExportLiablePartyOverview", New Object() {LiablePartyOverviewExportRequest})
            Return CType(results(0),LiablePartyOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportLiablePartyOverview without blocking.
        ''' </summary>
        Public Function BeginExportLiablePartyOverview(ByVal LiablePartyOverviewExportRequest As LiablePartyOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportLiablePartyOverview", New Object() {LiablePartyOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the LiablePartyOverviewExport, or rethrows the exchange's error.
        ''' </summary>
        Public Function EndExportLiablePartyOverview(ByVal asyncResult As System.IAsyncResult) As LiablePartyOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),LiablePartyOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a MarkingSeriesOverviewExportRequest element and reads a
        ''' MarkingSeriesOverviewExport element from the MarkingSeriesOverviewExportSchema
        ''' namespace. It is the read side paired by name with ImportMarkingSeries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMarkingSeriesOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMarkingSeriesOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportMarkingSeriesOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportMarkingSeriesOverview(ByVal MarkingSeriesOverviewExportRequest As MarkingSeriesOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("MarkingSeriesOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesOverviewExportSchema")> MarkingSeriesOverviewExport
            Dim results() As Object = Me.Invoke("ExportMarkingSeriesOverview", New Object() {MarkingSeriesOverviewExportRequest})
            Return CType(results(0),MarkingSeriesOverviewExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportMarkingSeriesOverview.
        ''' </summary>
        Public Function BeginExportMarkingSeriesOverview(ByVal MarkingSeriesOverviewExportRequest As MarkingSeriesOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportMarkingSeriesOverview", New Object() {MarkingSeriesOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the MarkingSeriesOverviewExport of the finished exchange.
        ''' </summary>
        Public Function EndExportMarkingSeriesOverview(ByVal asyncResult As System.IAsyncResult) As MarkingSeriesOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),MarkingSeriesOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a RetaggingNotificationOverviewExportRequest element and reads a
        ''' RetaggingNotificationOverviewExport element from the
        ''' RetaggingNotificationOverviewExportSchema namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportRetaggingNotificationOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportRetaggingNotificationOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportRetaggingNotificationOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportRetaggingNotificationOverview(ByVal RetaggingNotificationOverviewExportRequest As RetaggingNotificationOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("RetaggingNotificationOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/RetaggingNotificationOverviewExportSchema")> RetaggingNotificationOverviewExport
            Dim results() As Object = Me.Invoke("ExportRetaggingNotificationOverview", New Object() {RetaggingNotificationOverviewExportRequest})
            Return CType(results(0),RetaggingNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportRetaggingNotificationOverview in the background.
        ''' </summary>
        Public Function BeginExportRetaggingNotificationOverview(ByVal RetaggingNotificationOverviewExportRequest As RetaggingNotificationOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportRetaggingNotificationOverview", New Object() {RetaggingNotificationOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the RetaggingNotificationOverviewExport for this exchange.
        ''' </summary>
        Public Function EndExportRetaggingNotificationOverview(ByVal asyncResult As System.IAsyncResult) As RetaggingNotificationOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RetaggingNotificationOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a WaterManureAllocationExportRequest element and reads a
        ''' WaterManureAllocationExport element from the WaterManureAllocationExportSchema
        ''' namespace, with action and wrappers ending in ExportWaterManureAllocation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportWaterManureAllocation", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportWaterManureAllocation/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportWaterManureAllocation/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportWaterManureAllocation(ByVal WaterManureAllocationExportRequest As WaterManureAllocationExportRequest) As <System.Xml.Serialization.XmlElementAttribute("WaterManureAllocationExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/WaterManureAllocationExportSchema")> WaterManureAllocationExport
            Dim results() As Object = Me.Invoke("ExportWaterManureAllocation", New Object() {WaterManureAllocationExportRequest})
            Return CType(results(0),WaterManureAllocationExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportWaterManureAllocation.
        ''' </summary>
        Public Function BeginExportWaterManureAllocation(ByVal WaterManureAllocationExportRequest As WaterManureAllocationExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportWaterManureAllocation", New Object() {WaterManureAllocationExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the WaterManureAllocationExport of the finished exchange.
        ''' </summary>
        Public Function EndExportWaterManureAllocation(ByVal asyncResult As System.IAsyncResult) As WaterManureAllocationExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WaterManureAllocationExport)
        End Function
        
        ''' <summary>
        ''' The SOAPAction ends in SlaughterLotObservations, without the Export prefix that the
        ''' method name and both wrapper namespaces carry. The action header and the method name are
        ''' set independently, so renaming one leaves the other unchanged. The argument element is
        ''' named ExportSlaughterLotObservationsRequest. The reply element
        ''' SlaughterLotObservationsExport is read from a namespace ending in
        ''' ExportSlaughterLotObservations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterLotObservations", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterLotObservations/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterLotObservations/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSlaughterLotObservations(ByVal ExportSlaughterLotObservationsRequest As ExportSlaughterLotObservationsRequest) As <System.Xml.Serialization.XmlElementAttribute("SlaughterLotObservationsExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterLotObservations")> SlaughterLotObservationsExport
            ' Invoke is given the method name, not the action, so the missing Export prefix in the
            ' action does not affect this lookup.
            Dim results() As Object = Me.Invoke("ExportSlaughterLotObservations", New Object() {ExportSlaughterLotObservationsRequest})
            Return CType(results(0),SlaughterLotObservationsExport)
        End Function
        
        ''' <summary>
        ''' Starts the exchange with the same action header as the blocking call.
        ''' </summary>
        Public Function BeginExportSlaughterLotObservations(ByVal ExportSlaughterLotObservationsRequest As ExportSlaughterLotObservationsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSlaughterLotObservations", New Object() {ExportSlaughterLotObservationsRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SlaughterLotObservationsExport for this exchange.
        ''' </summary>
        Public Function EndExportSlaughterLotObservations(ByVal asyncResult As System.IAsyncResult) As SlaughterLotObservationsExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SlaughterLotObservationsExport)
        End Function
        
        ''' <summary>
        ''' Sends a SlaughterFileExportRequest element and reads a SlaughterFileExport element from
        ''' a namespace ending in SlaughterFileExport, which has no Schema suffix. Its import
        ''' counterpart above uses the SlaughterFileImport namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterFile", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterFile/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughterFile/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSlaughterFile(ByVal SlaughterFileExportRequest As SlaughterFileExportRequest) As <System.Xml.Serialization.XmlElementAttribute("SlaughterFileExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileExport")> SlaughterFileExport
            Dim results() As Object = Me.Invoke("ExportSlaughterFile", New Object() {SlaughterFileExportRequest})
            Return CType(results(0),SlaughterFileExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportSlaughterFile. Its handle must not be mixed with
        ''' BeginImportSlaughterFile's.
        ''' </summary>
        Public Function BeginExportSlaughterFile(ByVal SlaughterFileExportRequest As SlaughterFileExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSlaughterFile", New Object() {SlaughterFileExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SlaughterFileExport of the finished exchange.
        ''' </summary>
        Public Function EndExportSlaughterFile(ByVal asyncResult As System.IAsyncResult) As SlaughterFileExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SlaughterFileExport)
        End Function
        
        ''' <summary>
        ''' Sends a SlaughteringFacilitiesOverviewExportRequest element and reads a
        ''' SlaughteringFacilitiesOverviewExport element from a namespace ending in
        ''' SlaughteringFacilitiesOverviewExport, again without the Schema suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughteringFacilitiesOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughteringFacilitiesOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughteringFacilitiesOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSlaughteringFacilitiesOverview(ByVal SlaughteringFacilitiesOverviewExportRequest As SlaughteringFacilitiesOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("SlaughteringFacilitiesOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughteringFacilitiesOverviewExport")> SlaughteringFacilitiesOverviewExport
            Dim results() As Object = Me.Invoke("ExportSlaughteringFacilitiesOverview", New Object() {SlaughteringFacilitiesOverviewExportRequest})
            Return CType(results(0),SlaughteringFacilitiesOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportSlaughteringFacilitiesOverview without blocking.
        ''' </summary>
        Public Function BeginExportSlaughteringFacilitiesOverview(ByVal SlaughteringFacilitiesOverviewExportRequest As SlaughteringFacilitiesOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSlaughteringFacilitiesOverview", New Object() {SlaughteringFacilitiesOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SlaughteringFacilitiesOverviewExport for this exchange.
        ''' </summary>
        Public Function EndExportSlaughteringFacilitiesOverview(ByVal asyncResult As System.IAsyncResult) As SlaughteringFacilitiesOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SlaughteringFacilitiesOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a SlaughteringStatisticsOverviewExportRequest element and reads a
        ''' SlaughteringStatisticsOverviewExport element from a namespace of the same name without
        ''' the Schema suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughteringStatisticsOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughteringStatisticsOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSlaughteringStatisticsOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSlaughteringStatisticsOverview(ByVal SlaughteringStatisticsOverviewExportRequest As SlaughteringStatisticsOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("SlaughteringStatisticsOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughteringStatisticsOverviewExport")> SlaughteringStatisticsOverviewExport
            Dim results() As Object = Me.Invoke("ExportSlaughteringStatisticsOverview", New Object() {SlaughteringStatisticsOverviewExportRequest})
            Return CType(results(0),SlaughteringStatisticsOverviewExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportSlaughteringStatisticsOverview.
        ''' </summary>
        Public Function BeginExportSlaughteringStatisticsOverview(ByVal SlaughteringStatisticsOverviewExportRequest As SlaughteringStatisticsOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSlaughteringStatisticsOverview", New Object() {SlaughteringStatisticsOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SlaughteringStatisticsOverviewExport of the finished exchange.
        ''' </summary>
        Public Function EndExportSlaughteringStatisticsOverview(ByVal asyncResult As System.IAsyncResult) As SlaughteringStatisticsOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SlaughteringStatisticsOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a UserCodeGroupOverviewExportRequest element and reads a
        ''' UserCodeGroupOverviewExport element from the UserCodeGroupOverviewExportSchema
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportUserCodeGroupOverview", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportUserCodeGroupOverview/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportUserCodeGroupOverview/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportUserCodeGroupOverview(ByVal UserCodeGroupOverviewExportRequest As UserCodeGroupOverviewExportRequest) As <System.Xml.Serialization.XmlElementAttribute("UserCodeGroupOverviewExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/UserCodeGroupOverviewExportSchema")> UserCodeGroupOverviewExport
            Dim results() As Object = Me.Invoke("ExportUserCodeGroupOverview", New Object() {UserCodeGroupOverviewExportRequest})
            Return CType(results(0),UserCodeGroupOverviewExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportUserCodeGroupOverview in the background.
        ''' </summary>
        Public Function BeginExportUserCodeGroupOverview(ByVal UserCodeGroupOverviewExportRequest As UserCodeGroupOverviewExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportUserCodeGroupOverview", New Object() {UserCodeGroupOverviewExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the UserCodeGroupOverviewExport for this exchange.
        ''' </summary>
        Public Function EndExportUserCodeGroupOverview(ByVal asyncResult As System.IAsyncResult) As UserCodeGroupOverviewExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),UserCodeGroupOverviewExport)
        End Function
        
        ''' <summary>
        ''' Sends a UserExportRequest element and reads a UserExport element from the
        ''' UserExportSchema namespace, with action and wrappers ending in ExportUser.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportUser", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportUser/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportUser/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportUser(ByVal UserExportRequest As UserExportRequest) As <System.Xml.Serialization.XmlElementAttribute("UserExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/UserExportSchema")> UserExport
            Dim results() As Object = Me.Invoke("ExportUser", New Object() {UserExportRequest})
            Return CType(results(0),UserExport)
        End Function
        
        ''' <summary>
        ''' Background form of ExportUser.
        ''' </summary>
        Public Function BeginExportUser(ByVal UserExportRequest As UserExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportUser", New Object() {UserExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the UserExport, or rethrows the error stored for the exchange.
        ''' </summary>
        Public Function EndExportUser(ByVal asyncResult As System.IAsyncResult) As UserExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),UserExport)
        End Function
        
        ''' <summary>
        ''' The last operation. It sends a SanitaryUnitRiskExportRequest element and reads a
        ''' SanitaryUnitRiskExport element from the SanitaryUnitRiskExportSchema namespace, in the
        ''' same wrapped literal layout as the other Export operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnitRisk", RequestNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnitRisk/Request", ResponseNamespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ExportSanitaryUnitRisk/Response", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSanitaryUnitRisk(ByVal SanitaryUnitRiskExportRequest As SanitaryUnitRiskExportRequest) As <System.Xml.Serialization.XmlElementAttribute("SanitaryUnitRiskExport", [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitRiskExportSchema")> SanitaryUnitRiskExport
            Dim results() As Object = Me.Invoke("ExportSanitaryUnitRisk", New Object() {SanitaryUnitRiskExportRequest})
            Return CType(results(0),SanitaryUnitRiskExport)
        End Function
        
        ''' <summary>
        ''' Starts ExportSanitaryUnitRisk without blocking. The callback and asyncState behave as in
        ''' every other Begin method here.
        ''' </summary>
        Public Function BeginExportSanitaryUnitRisk(ByVal SanitaryUnitRiskExportRequest As SanitaryUnitRiskExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExportSanitaryUnitRisk", New Object() {SanitaryUnitRiskExportRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SanitaryUnitRiskExport. It blocks until the exchange started by
        ''' BeginExportSanitaryUnitRisk has finished.
        ''' </summary>
        Public Function EndExportSanitaryUnitRisk(ByVal asyncResult As System.IAsyncResult) As SanitaryUnitRiskExport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SanitaryUnitRiskExport)
        End Function
    End Class
    
End Namespace
