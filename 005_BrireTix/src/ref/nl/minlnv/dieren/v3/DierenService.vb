' Provides a WCF client for a DierenService contract with two operations, raadplegenDieren and
' raadplegenDierDetails, along with the wrapped response message for the details call. A caller
' passes a bare request type to a public method. The client puts it in a request message and
' reaches its own explicit interface implementation through a cast. That implementation hands the
' message to the channel ClientBase builds from the endpoint the constructor chose. Synchronous
' methods take the inner payload out of the response message, while the Async methods return a
' Task of the whole response message.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization


Namespace ref.nl.minlnv.dieren.v3
	
	''' <summary>
	''' Wrapped message contract: the body is one element named raadplegenDierDetailsResponse in an
	''' empty namespace, and the details payload is its single child.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDierDetailsResponse", WrapperNamespace:="", IsWrapped:=true)>  _
	Public Class raadplegenDierDetailsResponse
		
		''' <summary>
		''' Order 0 fixes the child's position in the body. Both attributes give the same namespace,
		''' so WCF and XmlSerializer read and write the element under one namespace.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0", Order:=0),  _
		 System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
		Public dierDetailsResponse As dierDetailsResponseType
		
		'''<remarks/>
		Public Sub New()
			MyBase.New
		End Sub
		
		'''<remarks/>
		Public Sub New(ByVal dierDetailsResponse As dierDetailsResponseType)
			MyBase.New
			' Stores the caller's reference itself; the parameterless constructor leaves this
			' field Nothing until it is assigned.
			Me.dierDetailsResponse = dierDetailsResponse
		End Sub
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
	Public Class DierenServiceClient
		Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.minlnv.dieren.v3.DierenService)
		Implements BrireTix.ref.nl.minlnv.dieren.v3.DierenService
		
		'''<remarks/>
		Public Sub New()
			' Takes the endpoint for the DierenService contract from the application
			' configuration, so the configuration must define one.
			MyBase.New
		End Sub
		
		'''<remarks/>
		Public Sub New(ByVal endpointConfigurationName As String)
			' Selects a configured endpoint by its name attribute.
			MyBase.New(endpointConfigurationName)
		End Sub
		
		'''<remarks/>
		Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
			' Keeps binding and behaviours from the named configuration endpoint but sends to
			' remoteAddress instead of the configured address.
			MyBase.New(endpointConfigurationName, remoteAddress)
		End Sub
		
		'''<remarks/>
		Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
			MyBase.New(endpointConfigurationName, remoteAddress)
		End Sub
		
		'''<remarks/>
		Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
			' Builds the client from code alone, without reading endpoint configuration.
			MyBase.New(binding, remoteAddress)
		End Sub
		
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function ref_nl_minlnv_dieren_v3_DierenService_raadplegenDieren(ByVal request As BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierenRequest) As BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierenResponse Implements BrireTix.ref.nl.minlnv.dieren.v3.DierenService.raadplegenDieren
			' The long-named explicit implementation frees the public name raadplegenDieren for
			' the overload that takes the bare request type. MyBase.Channel carries the actual
			' call.
			Return MyBase.Channel.raadplegenDieren(request)
		End Function
		
		'''<remarks/>
		Public Function raadplegenDieren(ByVal dierenRequest As dierenRequestType) As dierenResponseType
			' Wraps the caller's payload in the request message; a Nothing payload is passed on
			' unchanged.
			Dim inValue As raadplegenDierenRequest = New raadplegenDierenRequest()
			inValue.dierenRequest = dierenRequest
			' The cast to the interface is the only way to reach the explicitly implemented
			' message overload from inside the class.
			Dim retVal As raadplegenDierenResponse = CType(Me,DierenService).raadplegenDieren(inValue)
			Return retVal.dierenResponse
		End Function
		
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function ref_nl_minlnv_dieren_v3_DierenService_raadplegenDierenAsync(ByVal request As BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierenResponse) Implements BrireTix.ref.nl.minlnv.dieren.v3.DierenService.raadplegenDierenAsync
			Return MyBase.Channel.raadplegenDierenAsync(request)
		End Function
		
		'''<remarks/>
		Public Function raadplegenDierenAsync(ByVal dierenRequest As dierenRequestType) As System.Threading.Tasks.Task(Of raadplegenDierenResponse)
			' Unlike the synchronous form, the Task yields the whole response message, so after
			' awaiting, callers read dierenResponse from it.
			Dim inValue As raadplegenDierenRequest = New raadplegenDierenRequest()
			inValue.dierenRequest = dierenRequest
			Return CType(Me,DierenService).raadplegenDierenAsync(inValue)
		End Function
		
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function ref_nl_minlnv_dieren_v3_DierenService_raadplegenDierDetails(ByVal request As BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierDetailsRequest) As BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierDetailsResponse Implements BrireTix.ref.nl.minlnv.dieren.v3.DierenService.raadplegenDierDetails
			Return MyBase.Channel.raadplegenDierDetails(request)
		End Function
		
		'''<remarks/>
		Public Function raadplegenDierDetails(ByVal dierDetailsRequest As dierDetailsRequestType) As dierDetailsResponseType
			' Same wrap, call and unwrap steps as raadplegenDieren, using the details message
			' whose body layout is declared at the top of this file.
			Dim inValue As raadplegenDierDetailsRequest = New raadplegenDierDetailsRequest()
			inValue.dierDetailsRequest = dierDetailsRequest
			Dim retVal As raadplegenDierDetailsResponse = CType(Me,DierenService).raadplegenDierDetails(inValue)
			Return retVal.dierDetailsResponse
		End Function
		
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function ref_nl_minlnv_dieren_v3_DierenService_raadplegenDierDetailsAsync(ByVal request As BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierDetailsRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.dieren.v3.raadplegenDierDetailsResponse) Implements BrireTix.ref.nl.minlnv.dieren.v3.DierenService.raadplegenDierDetailsAsync
			Return MyBase.Channel.raadplegenDierDetailsAsync(request)
		End Function
		
		'''<remarks/>
		Public Function raadplegenDierDetailsAsync(ByVal dierDetailsRequest As dierDetailsRequestType) As System.Threading.Tasks.Task(Of raadplegenDierDetailsResponse)
			' Returns the response message Task unchanged; after awaiting, its dierDetailsResponse
			' field holds the payload.
			Dim inValue As raadplegenDierDetailsRequest = New raadplegenDierDetailsRequest()
			inValue.dierDetailsRequest = dierDetailsRequest
			Return CType(Me,DierenService).raadplegenDierDetailsAsync(inValue)
		End Function
	End Class
	
End Namespace
