Option Strict On
Option Explicit On


Namespace ref.eu.europa.ec

    ''' <summary>
    ''' Contract that checkVatPortTypeClient talks through. ConfigurationName is the contract name
    ''' that endpoint entries in configuration must use for the client constructors that select an
    ''' endpoint by configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:ec.europa.eu:taxud:vies:services:checkVat", ConfigurationName:="ref.eu.europa.ec.checkVatPortType")>  _
    Public Interface checkVatPortType

        ''' <summary>
        ''' An empty Action sends the call with an empty SOAP action, and ReplyAction "*" accepts a
        ''' reply with any action. SupportFaults lets the XmlSerializer also read SOAP fault
        ''' details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function checkVat(ByVal request As BrireTix.ref.eu.europa.ec.checkVatRequest) As BrireTix.ref.eu.europa.ec.checkVatResponse
    End Interface

    ''' <summary>
    ''' IsWrapped places countryCode and vatNumber inside a checkVat element in the types namespace,
    ''' and that element forms the request body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkVat", WrapperNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", IsWrapped:=true)>  _
    Public Class checkVatRequest

        ''' <summary>
        ''' Orders 0 and 1 keep countryCode ahead of vatNumber inside the wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=0)>  _
        Public countryCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=1)>  _
        Public vatNumber As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Builds a request in one expression; the parameterless form leaves both fields Nothing.
        ''' </summary>
        Public Sub New(ByVal countryCode As String, ByVal vatNumber As String)
            MyBase.New
            Me.countryCode = countryCode
            Me.vatNumber = vatNumber
        End Sub
    End Class

    ''' <summary>
    ''' Wrapper for the reply body, read from a checkVatResponse element. Each public field maps to
    ''' one child element, in Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkVatResponse", WrapperNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", IsWrapped:=true)>  _
    Public Class checkVatResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=0)>  _
        Public countryCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=1)>  _
        Public vatNumber As String

        ''' <summary>
        ''' DataType "date" maps this field to xs:date, so only the calendar date travels and the
        ''' time part is zero after reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public requestDate As Date

        ''' <summary>
        ''' A Boolean cannot be Nothing, so a reply without this element would leave it False, which
        ''' looks the same as a negative answer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=3)>  _
        Public valid As Boolean

        ''' <summary>
        ''' IsNullable accepts an xsi:nil element, which arrives as Nothing, so callers must allow
        ''' for a missing name. address below is handled the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public name As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public address As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal countryCode As String, ByVal vatNumber As String, ByVal requestDate As Date, ByVal valid As Boolean, ByVal name As String, ByVal address As String)
            MyBase.New
            Me.countryCode = countryCode
            Me.vatNumber = vatNumber
            Me.requestDate = requestDate
            Me.valid = valid
            Me.name = name
            Me.address = address
        End Sub
    End Class

    ''' <summary>
    ''' ClientBase opens the channel from configuration, or from a binding and address, and this
    ''' class adds a flattened checkVat on top of the interface call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class checkVatPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.eu.europa.ec.checkVatPortType)
        Implements BrireTix.ref.eu.europa.ec.checkVatPortType

        ''' <summary>
        ''' Takes the endpoint for checkVatPortType from configuration; the other constructors
        ''' choose an entry by name or supply the binding and address directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit interface implementation that is hidden from IntelliSense. It is the one place
        ''' that hands the request to the underlying channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_eu_europa_ec_checkVatPortType_checkVat(ByVal request As BrireTix.ref.eu.europa.ec.checkVatRequest) As BrireTix.ref.eu.europa.ec.checkVatResponse Implements BrireTix.ref.eu.europa.ec.checkVatPortType.checkVat
            Return MyBase.Channel.checkVat(request)
        End Function

        ''' <summary>
        ''' Sends countryCode and vatNumber, then overwrites all five ByRef arguments from the reply
        ''' and returns requestDate. The incoming values of valid, name and address are never read,
        ''' so those three are outputs only.
        ''' </summary>
        Public Function checkVat(ByRef countryCode As String, ByRef vatNumber As String, ByRef valid As Boolean, ByRef name As String, ByRef address As String) As Date
            Dim inValue As BrireTix.ref.eu.europa.ec.checkVatRequest = New BrireTix.ref.eu.europa.ec.checkVatRequest()
            inValue.countryCode = countryCode
            inValue.vatNumber = vatNumber
            ' Casting Me to the interface sends the call through the explicit implementation
            ' above. If the call throws, none of the ByRef arguments has changed yet.
            Dim retVal As BrireTix.ref.eu.europa.ec.checkVatResponse = CType(Me,BrireTix.ref.eu.europa.ec.checkVatPortType).checkVat(inValue)
            ' The caller's countryCode and vatNumber are replaced by the values the service echoes
            ' back, so after the call they hold the service's form of those values.
            countryCode = retVal.countryCode
            vatNumber = retVal.vatNumber
            valid = retVal.valid
            name = retVal.name
            address = retVal.address
            Return retVal.requestDate
        End Function
    End Class
End Namespace
