Imports System.ServiceModel

Namespace ref.nl.calvador.veevolgsysteem
    
    ''' <summary>
    ''' The service contract: document/literal wrapped operations in http://calvador.nl/, the
    ''' SOAPAction being the namespace plus the operation name; bodies go through XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://calvador.nl/", ConfigurationName:="ref.nl.calvador.veevolgsysteem.VeeVolgSysteemSoap")>  _
    Public Interface VeeVolgSysteemSoap
        
        ''' <summary>
        ''' Because the contract uses the wrapped style, the parameter name uploadrequest is written
        ''' as the element name inside the request wrapper, so renaming it changes the XML on the
        ''' wire. ReplyAction "*" means the reply's action header is not matched against a fixed
        ''' value. The two ServiceKnownType entries let the serializer accept the BaseRequest and
        ''' BaseResponse base types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/UploadAnimalTransportdata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function UploadAnimalTransportdata(ByVal uploadrequest As UploadRequest_Transport) As UploadResponse
        
        ''' <summary>
        ''' Takes the preview request type instead of UploadRequest_Transport and returns a
        ''' GetPreviewResponse rather than an UploadResponse. Apart from that it is declared exactly
        ''' like the upload above it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/GetPreviewAnimalTransportdata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function GetPreviewAnimalTransportdata(ByVal uploadrequest As UploadRequest_PreviewTransport) As GetPreviewResponse
        
        ''' <summary>
        ''' Shares its request and response types with UploadAnimalTransportdata, so only the
        ''' SOAPAction header tells the two calls apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/UploadAnimalTransportopdrachtdata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function UploadAnimalTransportopdrachtdata(ByVal uploadrequest As UploadRequest_Transport) As UploadResponse
        
        ''' <summary>
        ''' Pairs with the operation above in the same way the first two operations pair: same
        ''' preview request and response types, different action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/GetPreviewAnimalTransportopdrachtdata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function GetPreviewAnimalTransportopdrachtdata(ByVal uploadrequest As UploadRequest_PreviewTransport) As GetPreviewResponse
        
        ''' <summary>
        ''' Uses the slaughter request type but returns the same UploadResponse as the transport
        ''' uploads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/UploadAnimalSlachtdata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function UploadAnimalSlachtdata(ByVal uploadrequest As UploadRequest_Slacht) As UploadResponse
        
        ''' <summary>
        ''' Like the other uploads, the parameter is named uploadrequest, so its wrapper element has
        ''' the same name as theirs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/UploadRFIDTags", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function UploadRFIDTags(ByVal uploadrequest As UploadRequestRFIDTag) As UploadResponse
        
        ''' <summary>
        ''' The parameter is named getMailRequest, and that name becomes its element name inside the
        ''' wrapper. Changing it changes the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/DownloadAnimaldata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function DownloadAnimaldata(ByVal getMailRequest As DownloadRequest) As DownloadResponse
        
        ''' <summary>
        ''' Returns the same DownloadResponse type as DownloadAnimaldata, although the request type
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/DownloadSentItems", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function DownloadSentItems(ByVal GetSentItemsRequest As DownloadSentItemsRequest) As DownloadResponse
        
        ''' <summary>
        ''' Unlike the other two mail-related downloads, this one returns its own
        ''' DownloadEmailsResponse type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/DownloadSentEmails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function DownloadSentEmails(ByVal GetSentEmailsRequest As DownloadSentEmailsRequest) As DownloadEmailsResponse
        
        ''' <summary>
        ''' The parameter name getRFIDTagsRequest becomes its element name, so it must stay as it
        ''' is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/DownloadRFIDTags", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function DownloadRFIDTags(ByVal getRFIDTagsRequest As DownloadRFIDTagsRequest) As DownloadRFIDTagsResponse
        
        ''' <summary>
        ''' Each change operation has its own request and response type pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/ChangeAnimalStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function ChangeAnimalStatus(ByVal ChangeRequest As ChangeAnimalStatusRequest) As ChangeAnimalStatusResponse
        
        ''' <summary>
        ''' Declared like ChangeAnimalStatus. The parameter name here starts with a lower-case
        ''' letter, and that casing is carried into the element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://calvador.nl/ChangeRFIDTagStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BaseResponse))>  _
        Function ChangeRFIDTagStatus(ByVal changeRequest As ChangeRFIDTagStatusRequest) As ChangeRFIDTagStatusResponse
        
    End Interface
    
    ''' <summary>
    ''' Payload for one transport mail item, as UploadItem_Slacht is for slaughter.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadItem_Transport
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for SendTo. It is read and written only through the property, so every
        ''' change raises PropertyChanged.
        ''' </summary>
        Private sendToField As String
        
        ''' <summary>
        ''' Backing field for Animals. It keeps the array reference exactly as assigned.
        ''' </summary>
        Private animalsField() As AnimalTransportInfo
        
        ''' <summary>
        ''' Order 0 places SendTo before Animals in the serialized sequence. Once one member has an
        ''' Order, XmlSerializer requires every serialized member to have one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property SendTo() As String
            Get
                Return Me.sendToField
            End Get
            Set
                ' The setter does no equality check, so assigning the same value still raises the
                ' event.
                Me.sendToField = value
                Me.RaisePropertyChanged("SendTo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes the list as a wrapper element with one child per animal. A Nothing array
        ''' is left out of the XML by default.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Animals() As AnimalTransportInfo()
            Get
                Return Me.animalsField
            End Get
            Set
                ' Only the array reference is stored. Changing its elements afterwards raises no
                ' PropertyChanged, because only this setter does.
                Me.animalsField = value
                Me.RaisePropertyChanged("Animals")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates the hidden PropertyChangedEvent field that RaisePropertyChanged reads below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise change notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is read into a local first, so a handler removed between the check and
            ' the call cannot cause a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Several transport mail items can go in one call, each with its own SendTo and Animals list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadRequest_Transport
        Inherits BaseRequest
        
        ''' <summary>
        ''' Holds the mail items. Each item carries its own recipient and animals.
        ''' </summary>
        Private mailItemsField() As UploadItem_Transport
        
        ''' <summary>
        ''' Order 0 puts MailItems first among this class's own elements. How it orders against
        ''' members of BaseRequest depends on that type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property MailItems() As UploadItem_Transport()
            Get
                Return Me.mailItemsField
            End Get
            Set
                Me.mailItemsField = value
                ' This calls the RaisePropertyChanged it inherits through BaseRequest, since this
                ' class declares none of its own.
                Me.RaisePropertyChanged("MailItems")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' How the price of an animal is given: per kilogram (PrijsKg) or per animal (PrijsStuk).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Enum PrijsType
        
        ''' <summary>
        ''' With no XmlEnum attribute, the member name Kg itself is the text written to and read
        ''' from the XML. Renaming it breaks the exchange.
        ''' </summary>
        Kg
        
        ''' <summary>
        ''' Serialized as the text Stuk. An incoming value other than Kg or Stuk fails
        ''' deserialization.
        ''' </summary>
        Stuk
    End Enum
    
    ''' <summary>
    ''' Which upload an animal's data came from: transport or slaughter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Enum InformationType
        
        ''' <summary>
        ''' Serialized as the literal text Transport, so the member name is part of the wire format.
        ''' </summary>
        Transport
        
        ''' <summary>
        ''' Serialized as Slacht. These two names are the only values this enum accepts.
        ''' </summary>
        Slacht
    End Enum
    
End Namespace
