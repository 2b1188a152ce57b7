' Defines the XML-serialized request messages for the VeeVolgSysteem SOAP service and a WCF client
' that sends them. A caller builds one of the BaseRequest subclasses, fills in Loginname and
' Password plus that subclass's payload, and passes it to the matching VeeVolgSysteemSoapClient
' method. The client forwards the object unchanged to the ClientBase channel, and XmlSerializer
' writes each property as an element in its declared Order. Every property setter stores the value
' and then raises PropertyChanged, so a bound UI sees each assignment. The only shared state is
' each object's own fields and the client's channel.
Imports System
Imports System.ServiceModel
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ref.nl.calvador.veevolgsysteem
    
    ''' <summary>
    ''' One entry in UploadRequest_Slacht.MailItems, pairing a SendTo string with the
    ''' AnimalSlachtInfo array that belongs to it; the XmlType namespace puts the element in the
    ''' service's XML namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadItem_Slacht
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing value here makes XmlSerializer leave the SendTo element out, because the
        ''' element is not declared nullable.
        ''' </summary>
        Private sendToField As String
        
        ''' <summary>
        ''' Nothing omits the Animals wrapper element entirely, while an empty array writes an empty
        ''' wrapper, so the two are not the same on the wire.
        ''' </summary>
        Private animalsField() As AnimalSlachtInfo
        
        ''' <summary>
        ''' Once any member of a type sets Order, XmlSerializer requires every serialized member of
        ''' that type to set it too, so a new property here also needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property SendTo() As String
            Get
                Return Me.sendToField
            End Get
            Set
                Me.sendToField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("SendTo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes an Animals wrapper element with one child element per array entry, in
        ''' array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Animals() As AnimalSlachtInfo()
            Get
                Return Me.animalsField
            End Get
            Set
                Me.animalsField = value
                Me.RaisePropertyChanged("Animals")
            End Set
        End Property
        
        ''' <summary>
        ''' In VB the event gets a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so setting
            ' properties on an unbound object costs nothing extra.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Common base for every request. The XmlInclude list names each derived request so
    ''' XmlSerializer can write one through a BaseRequest-typed reference with an xsi:type marker. A
    ''' new request subclass must be added to this list, or serializing it in that way fails.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeRFIDTagStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeAnimalStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadRFIDTagsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadSentEmailsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadSentItemsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadRequestRFIDTag)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadRequest_Slacht)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadRequest_PreviewTransport)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadRequest_Transport))>  _
    Public Class BaseRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sent as plain element text inside each request message; every service call carries it
        ''' because each request type derives from this class.
        ''' </summary>
        Private loginnameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' XmlSerializer writes base-class members before derived ones, so Loginname and Password
        ''' always come first in each request's XML, before the subclass's Order 0 element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Loginname() As String
            Get
                Return Me.loginnameField
            End Get
            Set
                Me.loginnameField = value
                Me.RaisePropertyChanged("Loginname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected because a VB derived class cannot use RaiseEvent on an event declared in its
        ''' base class, so every subclass setter below goes through this helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Payload for ChangeRFIDTagStatus: the credentials plus an array of ChangeRFIDTagStatusItem
    ''' entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ChangeRFIDTagStatusRequest
        Inherits BaseRequest
        
        Private changesField() As ChangeRFIDTagStatusItem
        
        ''' <summary>
        ''' Order restarts at 0 because ordering is checked per type; on the wire this element
        ''' follows the inherited Password.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Changes() As ChangeRFIDTagStatusItem()
            Get
                Return Me.changesField
            End Get
            Set
                Me.changesField = value
                Me.RaisePropertyChanged("Changes")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for ChangeAnimalStatus, built the same way as the RFID tag variant but holding
    ''' ChangeAnimalStatusItem entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ChangeAnimalStatusRequest
        Inherits BaseRequest
        
        Private changesField() As ChangeAnimalStatusItem
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Changes() As ChangeAnimalStatusItem()
            Get
                Return Me.changesField
            End Get
            Set
                Me.changesField = value
                Me.RaisePropertyChanged("Changes")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for DownloadRFIDTags: a begin and end date plus two flags, written in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadRFIDTagsRequest
        Inherits BaseRequest
        
        ''' <summary>
        ''' Date is a value type, so this element is always written; if the caller never sets it,
        ''' the service receives DateTime.MinValue, 0001-01-01T00:00:00, rather than a missing
        ''' element.
        ''' </summary>
        Private requestBeginDatumField As Date
        
        Private requestEindDatumField As Date
        
        ''' <summary>
        ''' Booleans are also always written, defaulting to false when the caller leaves them unset.
        ''' </summary>
        Private getProcessedField As Boolean
        
        Private getDeletedField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RequestBeginDatum() As Date
            Get
                Return Me.requestBeginDatumField
            End Get
            Set
                Me.requestBeginDatumField = value
                Me.RaisePropertyChanged("RequestBeginDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RequestEindDatum() As Date
            Get
                Return Me.requestEindDatumField
            End Get
            Set
                Me.requestEindDatumField = value
                Me.RaisePropertyChanged("RequestEindDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property GetProcessed() As Boolean
            Get
                Return Me.getProcessedField
            End Get
            Set
                Me.getProcessedField = value
                Me.RaisePropertyChanged("GetProcessed")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property GetDeleted() As Boolean
            Get
                Return Me.getDeletedField
            End Get
            Set
                Me.getDeletedField = value
                Me.RaisePropertyChanged("GetDeleted")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for DownloadSentEmails, holding only a date range; its response type is
    ''' DownloadEmailsResponse, unlike the other download calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadSentEmailsRequest
        Inherits BaseRequest
        
        ''' <summary>
        ''' Like every non-nullable Date here, an unset value is sent as DateTime.MinValue, not left
        ''' out.
        ''' </summary>
        Private requestBeginDatumField As Date
        
        Private requestEindDatumField As Date
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RequestBeginDatum() As Date
            Get
                Return Me.requestBeginDatumField
            End Get
            Set
                Me.requestBeginDatumField = value
                Me.RaisePropertyChanged("RequestBeginDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RequestEindDatum() As Date
            Get
                Return Me.requestEindDatumField
            End Get
            Set
                Me.requestEindDatumField = value
                Me.RaisePropertyChanged("RequestEindDatum")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for DownloadSentItems: a date range plus two animal flags, ordered 0 to 3 after the
    ''' credentials.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadSentItemsRequest
        Inherits BaseRequest
        
        Private requestBeginDatumField As Date
        
        Private requestEindDatumField As Date
        
        ''' <summary>
        ''' Defaults to false and is always serialized, so leaving it unset still sends an explicit
        ''' false.
        ''' </summary>
        Private getProcessedAnimalsField As Boolean
        
        Private getDeletedAnimalsField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RequestBeginDatum() As Date
            Get
                Return Me.requestBeginDatumField
            End Get
            Set
                Me.requestBeginDatumField = value
                Me.RaisePropertyChanged("RequestBeginDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RequestEindDatum() As Date
            Get
                Return Me.requestEindDatumField
            End Get
            Set
                Me.requestEindDatumField = value
                Me.RaisePropertyChanged("RequestEindDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property GetProcessedAnimals() As Boolean
            Get
                Return Me.getProcessedAnimalsField
            End Get
            Set
                Me.getProcessedAnimalsField = value
                Me.RaisePropertyChanged("GetProcessedAnimals")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property GetDeletedAnimals() As Boolean
            Get
                Return Me.getDeletedAnimalsField
            End Get
            Set
                Me.getDeletedAnimalsField = value
                Me.RaisePropertyChanged("GetDeletedAnimals")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for DownloadAnimaldata. Unlike the other download requests, it carries one optional
    ''' date instead of a begin and end range.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadRequest
        Inherits BaseRequest
        
        ''' <summary>
        ''' Nullable, so "no date" can be expressed, which the Date fields in the other requests
        ''' cannot do.
        ''' </summary>
        Private requestDatumField As System.Nullable(Of Date)
        
        Private getProcessedAnimalsField As Boolean
        
        Private getDeletedAnimalsField As Boolean
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value serialize as an empty RequestDatum element with
        ''' xsi:nil="true" instead of dropping the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property RequestDatum() As System.Nullable(Of Date)
            Get
                Return Me.requestDatumField
            End Get
            Set
                Me.requestDatumField = value
                Me.RaisePropertyChanged("RequestDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property GetProcessedAnimals() As Boolean
            Get
                Return Me.getProcessedAnimalsField
            End Get
            Set
                Me.getProcessedAnimalsField = value
                Me.RaisePropertyChanged("GetProcessedAnimals")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property GetDeletedAnimals() As Boolean
            Get
                Return Me.getDeletedAnimalsField
            End Get
            Set
                Me.getDeletedAnimalsField = value
                Me.RaisePropertyChanged("GetDeletedAnimals")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for UploadRFIDTags: the credentials plus an array of UploadItemRFIDTag entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadRequestRFIDTag
        Inherits BaseRequest
        
        Private itemRFIDTagsField() As UploadItemRFIDTag
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ItemRFIDTags() As UploadItemRFIDTag()
            Get
                Return Me.itemRFIDTagsField
            End Get
            Set
                Me.itemRFIDTagsField = value
                Me.RaisePropertyChanged("ItemRFIDTags")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for UploadAnimalSlachtdata. It holds an array of UploadItem_Slacht, and each entry
    ''' carries its own SendTo and animal list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadRequest_Slacht
        Inherits BaseRequest
        
        Private mailItemsField() As UploadItem_Slacht
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property MailItems() As UploadItem_Slacht()
            Get
                Return Me.mailItemsField
            End Get
            Set
                Me.mailItemsField = value
                Me.RaisePropertyChanged("MailItems")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Payload for the two preview calls. It holds a single UploadItem_Transport as a plain
    ''' element, not an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadRequest_PreviewTransport
        Inherits BaseRequest
        
        Private mailItemField As UploadItem_Transport
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property MailItem() As UploadItem_Transport
            Get
                Return Me.mailItemField
            End Get
            Set
                Me.mailItemField = value
                Me.RaisePropertyChanged("MailItem")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' WCF proxy for the VeeVolgSysteemSoap contract. The constructors only choose the endpoint,
    ''' and each operation hands its request to ClientBase's channel and returns the reply. An
    ''' instance follows the usual ClientBase lifetime: once its channel faults it cannot be reused,
    ''' so a new client is needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VeeVolgSysteemSoapClient
        Inherits System.ServiceModel.ClientBase(Of VeeVolgSysteemSoap)
        Implements VeeVolgSysteemSoap
        
        ''' <summary>
        ''' Takes the binding and address for the VeeVolgSysteemSoap contract from the application
        ''' configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which helps when more than one
        ''' endpoint is configured for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration for the binding but replaces its address with the given
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like every operation below, this is a synchronous request/reply call. The channel opens
        ''' on first use, and service faults or transport failures surface as exceptions rather than
        ''' as a Nothing result.
        ''' </summary>
        Public Function UploadAnimalTransportdata(ByVal uploadrequest As UploadRequest_Transport) As UploadResponse Implements VeeVolgSysteemSoap.UploadAnimalTransportdata
            Return MyBase.Channel.UploadAnimalTransportdata(uploadrequest)
        End Function
        
        ''' <summary>
        ''' Takes the single-item preview request and returns a GetPreviewResponse instead of an
        ''' UploadResponse.
        ''' </summary>
        Public Function GetPreviewAnimalTransportdata(ByVal uploadrequest As UploadRequest_PreviewTransport) As GetPreviewResponse Implements VeeVolgSysteemSoap.GetPreviewAnimalTransportdata
            Return MyBase.Channel.GetPreviewAnimalTransportdata(uploadrequest)
        End Function
        
        ''' <summary>
        ''' Uses the same request and response types as UploadAnimalTransportdata but maps to a
        ''' separate service operation.
        ''' </summary>
        Public Function UploadAnimalTransportopdrachtdata(ByVal uploadrequest As UploadRequest_Transport) As UploadResponse Implements VeeVolgSysteemSoap.UploadAnimalTransportopdrachtdata
            Return MyBase.Channel.UploadAnimalTransportopdrachtdata(uploadrequest)
        End Function
        
        ''' <summary>
        ''' Preview counterpart of UploadAnimalTransportopdrachtdata, taking the same single-item
        ''' request shape.
        ''' </summary>
        Public Function GetPreviewAnimalTransportopdrachtdata(ByVal uploadrequest As UploadRequest_PreviewTransport) As GetPreviewResponse Implements VeeVolgSysteemSoap.GetPreviewAnimalTransportopdrachtdata
            Return MyBase.Channel.GetPreviewAnimalTransportopdrachtdata(uploadrequest)
        End Function
        
        ''' <summary>
        ''' Sends every UploadItem_Slacht in MailItems in one message.
        ''' </summary>
        Public Function UploadAnimalSlachtdata(ByVal uploadrequest As UploadRequest_Slacht) As UploadResponse Implements VeeVolgSysteemSoap.UploadAnimalSlachtdata
            Return MyBase.Channel.UploadAnimalSlachtdata(uploadrequest)
        End Function
        
        ''' <summary>
        ''' Sends the UploadItemRFIDTag array held in ItemRFIDTags.
        ''' </summary>
        Public Function UploadRFIDTags(ByVal uploadrequest As UploadRequestRFIDTag) As UploadResponse Implements VeeVolgSysteemSoap.UploadRFIDTags
            Return MyBase.Channel.UploadRFIDTags(uploadrequest)
        End Function
        
        ''' <summary>
        ''' The only download call whose date may be sent as nil, because
        ''' DownloadRequest.RequestDatum is nullable.
        ''' </summary>
        Public Function DownloadAnimaldata(ByVal getMailRequest As DownloadRequest) As DownloadResponse Implements VeeVolgSysteemSoap.DownloadAnimaldata
            Return MyBase.Channel.DownloadAnimaldata(getMailRequest)
        End Function
        
        ''' <summary>
        ''' Shares the DownloadResponse type with DownloadAnimaldata but sends a date range instead
        ''' of a single date.
        ''' </summary>
        Public Function DownloadSentItems(ByVal GetSentItemsRequest As DownloadSentItemsRequest) As DownloadResponse Implements VeeVolgSysteemSoap.DownloadSentItems
            Return MyBase.Channel.DownloadSentItems(GetSentItemsRequest)
        End Function
        
        ''' <summary>
        ''' Returns DownloadEmailsResponse, which is the reply type for this date-range request.
        ''' </summary>
        Public Function DownloadSentEmails(ByVal GetSentEmailsRequest As DownloadSentEmailsRequest) As DownloadEmailsResponse Implements VeeVolgSysteemSoap.DownloadSentEmails
            Return MyBase.Channel.DownloadSentEmails(GetSentEmailsRequest)
        End Function
        
        ''' <summary>
        ''' The request's two dates and two flags are always sent, even if the caller did not set
        ''' them.
        ''' </summary>
        Public Function DownloadRFIDTags(ByVal getRFIDTagsRequest As DownloadRFIDTagsRequest) As DownloadRFIDTagsResponse Implements VeeVolgSysteemSoap.DownloadRFIDTags
            Return MyBase.Channel.DownloadRFIDTags(getRFIDTagsRequest)
        End Function
        
        ''' <summary>
        ''' Sends the ChangeAnimalStatusItem array from the request's Changes property.
        ''' </summary>
        Public Function ChangeAnimalStatus(ByVal ChangeRequest As ChangeAnimalStatusRequest) As ChangeAnimalStatusResponse Implements VeeVolgSysteemSoap.ChangeAnimalStatus
            Return MyBase.Channel.ChangeAnimalStatus(ChangeRequest)
        End Function
        
        ''' <summary>
        ''' Sends the ChangeRFIDTagStatusItem array from the request's Changes property.
        ''' </summary>
        Public Function ChangeRFIDTagStatus(ByVal changeRequest As ChangeRFIDTagStatusRequest) As ChangeRFIDTagStatusResponse Implements VeeVolgSysteemSoap.ChangeRFIDTagStatus
            Return MyBase.Channel.ChangeRFIDTagStatus(changeRequest)
        End Function
    End Class
    
End Namespace
