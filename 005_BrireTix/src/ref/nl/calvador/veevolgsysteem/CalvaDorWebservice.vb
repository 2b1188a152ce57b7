' Defines the XML message types exchanged with a web service. There are request items, tag and
' animal records, ride and download records, and a family of responses that derive from
' BaseResponse and each add an Items array or a binary attachment. Every type is a property bag:
' public properties wrap private backing fields, and each setter stores the value and then raises
' PropertyChanged with the property's name so listeners see the update. XmlSerializer takes the
' whole wire format from the attributes alone, including namespace, type names, element order, nil
' handling, array wrapping and Base64 encoding. Changing an attribute or a property name therefore
' changes the XML the code reads and writes. Response classes share Succes, Message and the
' notification helper through BaseResponse.
Option Explicit On
Option Strict On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization
Namespace ref.nl.calvador.veevolgsysteem

    ''' <summary>
    ''' XmlType puts the type in the service's XML namespace under its class name, so renaming the
    ''' class renames its XML type. DebuggerStepThrough makes the debugger step over these
    ''' accessors, and Serializable allows runtime serialization besides XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class Ride
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This is a value type, so an unset Ritnummer is 0 and is still written as an element; it
        ''' cannot be sent as absent.
        ''' </summary>
        Private ritnummerField As Integer

        ''' <summary>
        ''' Nullable so the date can be unknown. Together with IsNullable on its property, Nothing
        ''' travels as an element marked xsi:nil instead of being dropped.
        ''' </summary>
        Private ritdatumField As System.Nullable(Of Date)

        ''' <summary>
        ''' A reference with no IsNullable on its property, so Nothing is omitted from the XML
        ''' altogether rather than sent as nil.
        ''' </summary>
        Private transporteurField As Organisation

        ''' <summary>
        ''' Plain strings with no checks on content or length; a Nothing value is left out of the
        ''' XML because these elements are not marked nullable.
        ''' </summary>
        Private kentekenTruckField As String

        Private kentekenAanhangerField As String

        Private laadtijdstipField As System.Nullable(Of Date)

        Private lostijdstipField As System.Nullable(Of Date)

        ''' <summary>
        ''' The Order values fix the element sequence inside Ride from 0 to 6. Once one member of a
        ''' type carries an Order, XmlSerializer requires all of its serialized members to have one,
        ''' so any new property needs the next number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Ritnummer() As Integer
            Get
                Return Me.ritnummerField
            End Get
            Set
                Me.ritnummerField = value
                ' Raised after the store on every set, even when the value is unchanged, so
                ' listeners can get repeated notifications. The string must match the property
                ' name exactly for data binding to react.
                Me.RaisePropertyChanged("Ritnummer")
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable true, a Nothing date is written as an empty element carrying xsi:nil and
        ''' read back as Nothing. A concrete value is written as an XML dateTime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)> _
        Public Property Ritdatum() As System.Nullable(Of Date)
            Get
                Return Me.ritdatumField
            End Get
            Set
                Me.ritdatumField = value
                Me.RaisePropertyChanged("Ritdatum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Transporteur() As Organisation
            Get
                Return Me.transporteurField
            End Get
            Set
                Me.transporteurField = value
                Me.RaisePropertyChanged("Transporteur")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property KentekenTruck() As String
            Get
                Return Me.kentekenTruckField
            End Get
            Set
                Me.kentekenTruckField = value
                Me.RaisePropertyChanged("KentekenTruck")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property KentekenAanhanger() As String
            Get
                Return Me.kentekenAanhangerField
            End Get
            Set
                Me.kentekenAanhangerField = value
                Me.RaisePropertyChanged("KentekenAanhanger")
            End Set
        End Property

        ''' <summary>
        ''' Laadtijdstip, Lostijdstip and Ritdatum are independent fields, and nothing here checks
        ''' how they relate to one another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)> _
        Public Property Laadtijdstip() As System.Nullable(Of Date)
            Get
                Return Me.laadtijdstipField
            End Get
            Set
                Me.laadtijdstipField = value
                Me.RaisePropertyChanged("Laadtijdstip")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)> _
        Public Property Lostijdstip() As System.Nullable(Of Date)
            Get
                Return Me.lostijdstipField
            End Get
            Set
                Me.lostijdstipField = value
                Me.RaisePropertyChanged("Lostijdstip")
            End Set
        End Property

        ''' <summary>
        ''' Each class that derives directly from Object declares its own event; the response
        ''' subclasses reuse the one in BaseResponse.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
        ''' Handlers run synchronously on the thread that called the setter, so a slow handler slows
        ''' every property assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One downloaded entry: sender and receiver identifiers with their Organisation details, the
    ''' two timestamps, and the animals it carries. Instances arrive through DownloadResponse.Items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private itemIdField As Integer

        ''' <summary>
        ''' Unlike ReceiveTime, SendTime is a plain Date, so it is always serialized. When never set
        ''' it holds Date.MinValue, which is written like any real value.
        ''' </summary>
        Private sendTimeField As Date

        ''' <summary>
        ''' SenderId and Sender are stored separately, and nothing links the Integer to the
        ''' Organisation object, so the two can disagree if set independently; the same holds for
        ''' ReceiverId and Receiver.
        ''' </summary>
        Private senderIdField As Integer

        Private senderField As Organisation

        ''' <summary>
        ''' Stays Nothing until a receive time is assigned, and is sent as xsi:nil while it is
        ''' Nothing.
        ''' </summary>
        Private receiveTimeField As System.Nullable(Of Date)

        Private receiverIdField As Integer

        Private receiverField As Organisation

        ''' <summary>
        ''' The array is held by reference; the setter stores whatever array the caller passes.
        ''' </summary>
        Private animalsField As AnimalInfo()

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ItemId() As Integer
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
                Me.RaisePropertyChanged("ItemId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property SendTime() As Date
            Get
                Return Me.sendTimeField
            End Get
            Set
                Me.sendTimeField = value
                Me.RaisePropertyChanged("SendTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property SenderId() As Integer
            Get
                Return Me.senderIdField
            End Get
            Set
                Me.senderIdField = value
                Me.RaisePropertyChanged("SenderId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property Sender() As Organisation
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
                Me.RaisePropertyChanged("Sender")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)> _
        Public Property ReceiveTime() As System.Nullable(Of Date)
            Get
                Return Me.receiveTimeField
            End Get
            Set
                Me.receiveTimeField = value
                Me.RaisePropertyChanged("ReceiveTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property ReceiverId() As Integer
            Get
                Return Me.receiverIdField
            End Get
            Set
                Me.receiverIdField = value
                Me.RaisePropertyChanged("ReceiverId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property Receiver() As Organisation
            Get
                Return Me.receiverField
            End Get
            Set
                Me.receiverField = value
                Me.RaisePropertyChanged("Receiver")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray wraps the entries in one Animals element with one child per AnimalInfo. A
        ''' Nothing array omits the wrapper, while an empty array writes an empty wrapper. When the
        ''' wrapper is missing on input the property stays Nothing, so readers should check before
        ''' iterating.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7)> _
        Public Property Animals() As AnimalInfo()
            Get
                Return Me.animalsField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; changing elements inside
                ' the stored array later raises nothing.
                Me.animalsField = value
                Me.RaisePropertyChanged("Animals")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The per-entry outcome carried in UploadResponse.Items. It repeats Succes and Message from
    ''' BaseResponse but does not inherit from it, so it is not one of the types BaseResponse
    ''' includes and cannot stand in for a response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ResponseItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The spelling Succes is part of the XML element name, so correcting it would change the
        ''' element and stop it from matching incoming messages.
        ''' </summary>
        Private succesField As Boolean

        Private messageField As String

        ''' <summary>
        ''' A free-form string with no format check; Nothing omits the element.
        ''' </summary>
        Private sendToField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Succes() As Boolean
            Get
                Return Me.succesField
            End Get
            Set
                Me.succesField = value
                Me.RaisePropertyChanged("Succes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("Message")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property SendTo() As String
            Get
                Return Me.sendToField
            End Get
            Set
                Me.sendToField = value
                Me.RaisePropertyChanged("SendTo")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XmlInclude lists every derived response so XmlSerializer can write and read the xsi:type
    ''' attribute when a BaseResponse-typed value holds a subclass. A new subclass must be added to
    ''' this list, or serializing it through a BaseResponse reference fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeRFIDTagStatusResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeAnimalStatusResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadRFIDTagsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadEmailsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DownloadResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPreviewResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadResponse))>  _
    Public Class BaseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to False, so a response built without setting Succes reports failure.
        ''' </summary>
        Private succesField As Boolean

        Private messageField As String

        ''' <summary>
        ''' Base members take Order 0 and 1. Derived classes number their own members from 0 again
        ''' because ordering is per declaring type, and XmlSerializer writes base elements before
        ''' derived ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Succes() As Boolean
            Get
                Return Me.succesField
            End Get
            Set
                Me.succesField = value
                Me.RaisePropertyChanged("Succes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("Message")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Subclasses call this from their Items or Bijlage setters, so all response types notify
        ''' through the single PropertyChanged event declared in this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Adds no members. The separate type only gives this reply its own XML type name, while Succes
    ''' and Message come from BaseResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ChangeRFIDTagStatusResponse
        Inherits BaseResponse

    End Class

    ''' <summary>
    ''' Same shape as ChangeRFIDTagStatusResponse; only the XML type name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ChangeAnimalStatusResponse
        Inherits BaseResponse

    End Class

    ''' <summary>
    ''' Adds an RFIDTag array that is written after the inherited Succes and Message elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadRFIDTagsResponse
        Inherits BaseResponse

        Private itemsField() As RFIDTag

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)> _
        Public Property Items() As RFIDTag()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                ' Uses the inherited Protected helper, since this class declares no event of its
                ' own.
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A tag record as returned in DownloadRFIDTagsResponse.Items. Its Processed and Deleted flags
    ''' are plain Booleans here, whereas ChangeRFIDTagStatusItem uses nullable flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class RFIDTag
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nullable here but a plain Integer in ChangeRFIDTagStatusItem, so a record whose ID is
        ''' Nothing has no value to put in a status item.
        ''' </summary>
        Private rFIDTagIDField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Kept as strings, so leading zeros survive and no format or country check happens in this
        ''' class.
        ''' </summary>
        Private iDLandField As String

        Private iDLevensnummerField As String

        Private groepField As String

        ''' <summary>
        ''' Scantijd and Verzendtijd are both nullable and sent as xsi:nil when unknown; nothing
        ''' here checks how they relate to each other.
        ''' </summary>
        Private scantijdField As System.Nullable(Of Date)

        Private verzendtijdField As System.Nullable(Of Date)

        ''' <summary>
        ''' Defaults to False and is always written. A plain Boolean cannot express "unknown",
        ''' unlike the nullable flags in the change items.
        ''' </summary>
        Private processedField As Boolean

        Private deletedField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)> _
        Public Property RFIDTagID() As System.Nullable(Of Integer)
            Get
                Return Me.rFIDTagIDField
            End Get
            Set
                Me.rFIDTagIDField = value
                Me.RaisePropertyChanged("RFIDTagID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property IDLand() As String
            Get
                Return Me.iDLandField
            End Get
            Set
                Me.iDLandField = value
                Me.RaisePropertyChanged("IDLand")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property IDLevensnummer() As String
            Get
                Return Me.iDLevensnummerField
            End Get
            Set
                Me.iDLevensnummerField = value
                Me.RaisePropertyChanged("IDLevensnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property Groep() As String
            Get
                Return Me.groepField
            End Get
            Set
                Me.groepField = value
                Me.RaisePropertyChanged("Groep")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)> _
        Public Property Scantijd() As System.Nullable(Of Date)
            Get
                Return Me.scantijdField
            End Get
            Set
                Me.scantijdField = value
                Me.RaisePropertyChanged("Scantijd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)> _
        Public Property Verzendtijd() As System.Nullable(Of Date)
            Get
                Return Me.verzendtijdField
            End Get
            Set
                Me.verzendtijdField = value
                Me.RaisePropertyChanged("Verzendtijd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property Processed() As Boolean
            Get
                Return Me.processedField
            End Get
            Set
                Me.processedField = value
                Me.RaisePropertyChanged("Processed")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property Deleted() As Boolean
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
                Me.RaisePropertyChanged("Deleted")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Follows the same Items pattern as the other download responses, holding Email entries inside
    ''' one wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadEmailsResponse
        Inherits BaseResponse

        Private itemsField() As Email

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)> _
        Public Property Items() As Email()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the DownloadItem entries, each of which nests its own Animals array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class DownloadResponse
        Inherits BaseResponse

        Private itemsField() As DownloadItem

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)> _
        Public Property Items() As DownloadItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Returns binary content in Bijlage next to the inherited status fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class GetPreviewResponse
        Inherits BaseResponse

        Private bijlageField() As Byte

        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as one Base64 text element,
        ''' about four characters for every three bytes. For example, a 300-byte array becomes 400
        ''' characters. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)> _
        Public Property Bijlage() As Byte()
            Get
                Return Me.bijlageField
            End Get
            Set
                ' Stores the array reference as given, so the whole payload is held in memory and
                ' later changes to its bytes raise no notification.
                Me.bijlageField = value
                Me.RaisePropertyChanged("Bijlage")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The overall Succes and Message come from the base, while Items holds one ResponseItem per
    ''' entry. Each entry has its own Succes, so both levels carry a status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadResponse
        Inherits BaseResponse

        Private itemsField() As ResponseItem

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)> _
        Public Property Items() As ResponseItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a required tag ID with two optional flags. This is the nullable counterpart of the
    ''' flag fields on RFIDTag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ChangeRFIDTagStatusItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A plain Integer, so an unset ID is sent as 0 rather than omitted.
        ''' </summary>
        Private rFIDTagIDField As Integer

        ''' <summary>
        ''' Nullable so a flag can be left unspecified. With IsNullable true, Nothing is sent as
        ''' xsi:nil and False as false, so the two produce different XML.
        ''' </summary>
        Private processedField As System.Nullable(Of Boolean)

        Private deletedField As System.Nullable(Of Boolean)

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property RFIDTagID() As Integer
            Get
                Return Me.rFIDTagIDField
            End Get
            Set
                Me.rFIDTagIDField = value
                Me.RaisePropertyChanged("RFIDTagID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)> _
        Public Property Processed() As System.Nullable(Of Boolean)
            Get
                Return Me.processedField
            End Get
            Set
                Me.processedField = value
                Me.RaisePropertyChanged("Processed")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)> _
        Public Property Deleted() As System.Nullable(Of Boolean)
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
                Me.RaisePropertyChanged("Deleted")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as ChangeRFIDTagStatusItem but keyed by VeeVolgDierID. The two are separate types
    ''' with separate XML type names and cannot be used in place of each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class ChangeAnimalStatusItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A plain Integer, so an unset ID is sent as 0.
        ''' </summary>
        Private veeVolgDierIDField As Integer

        Private processedField As System.Nullable(Of Boolean)

        Private deletedField As System.Nullable(Of Boolean)

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property VeeVolgDierID() As Integer
            Get
                Return Me.veeVolgDierIDField
            End Get
            Set
                Me.veeVolgDierIDField = value
                Me.RaisePropertyChanged("VeeVolgDierID")
            End Set
        End Property

        ''' <summary>
        ''' Like the tag item, Nothing here yields an xsi:nil element, which differs from an
        ''' explicit False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)> _
        Public Property Processed() As System.Nullable(Of Boolean)
            Get
                Return Me.processedField
            End Get
            Set
                Me.processedField = value
                Me.RaisePropertyChanged("Processed")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)> _
        Public Property Deleted() As System.Nullable(Of Boolean)
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
                Me.RaisePropertyChanged("Deleted")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
