' Data classes that XmlSerializer maps to and from animal-arrival message elements: a request to
' change planned arrivals (a customer plus arrival details) and a list response of planned
' arrivals with address blocks. The response nests downward. listPlannedArrivalResponseType holds
' plannedArrival and addresses arrays. Each plannedArrival holds animals, one plannedArrivalDetail
' and breedFraction entries, and each addresses holds participant and address arrays plus a
' trader. Every class keeps its values in private fields, and each setter raises PropertyChanged
' with the property's name, so listeners hear about both caller edits and values the serializer
' assigns while reading. Element order on the wire comes from the Order arguments, not from the
' order of declaration.
#Region " Imports "

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

#End Region

Namespace ref.nl.all4crv

#Region " Classes "

#Region " modifyPlannedArrivalRequestType "

    ''' <summary>
    ''' Request body: the serializer writes customer first, then one animalArrivalDetail element per
    ''' array item. Neither member names a namespace, so both are placed in the type's own
    ''' namespace. DebuggerStepThrough makes the debugger step over these accessors rather than into
    ''' them.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/animalMessages/")> _
    Public Class modifyPlannedArrivalRequestType : Implements INotifyPropertyChanged

#Region " Private Members "

        Private customerField As participantId
        ''' <summary>
        ''' The getter hands out this stored array reference directly, so changing its items in
        ''' place raises no PropertyChanged; only assigning a new array notifies.
        ''' </summary>
        Private animalArrivalDetailField() As animalArrivalDetail

#End Region

#Region " Events "

        ''' <summary>
        ''' No handlers are attached until a listener subscribes; RaisePropertyChanged relies on VB
        ''' RaiseEvent doing nothing when no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        ''' <summary>
        ''' Once any serialized member uses Order, every serialized member must use it. A new
        ''' property therefore needs its own Order value, or the serializer throws when it builds
        ''' its mapping.
        ''' </summary>
        <XmlElement(Order:=0)> _
        Public Property customer As participantId
            Get
                Return Me.customerField
            End Get
            Set(value As participantId)
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because no comparison is made first.
                Me.customerField = Value
                RaisePropertyChanged("customer")
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array makes each item a repeated sibling animalArrivalDetail
        ''' element with no wrapping element. A Nothing array writes no elements at all.
        ''' </summary>
        <XmlElement("animalArrivalDetail", Order:=1)> _
        Public Property animalArrivalDetail() As animalArrivalDetail()
            Get
                Return Me.animalArrivalDetailField
            End Get
            Set(value As animalArrivalDetail())
                Me.animalArrivalDetailField = Value
                RaisePropertyChanged("animalArrivalDetail")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        ''' <summary>
        ''' Every setter here calls this with the property name as a string literal. Renaming a
        ''' property means updating that literal too, or listeners will keep watching a name that is
        ''' never raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " address "

    ''' <summary>
    ''' One postal address. The type sits in one namespace, but each of its eight elements is
    ''' written in the separate namespace named on the element, so a reader must match both for the
    ''' values to be picked up.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/participantTypes/")> _
    Public Class address : Implements INotifyPropertyChanged

#Region " Private Members "

        Private addressTypeField As String
        Private streetField As String
        Private houseNrField As String
        Private zipCdField As String
        Private cityField As String
        Private regionCdField As String
        Private countryField As String
        Private countryCdField As String

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        ''' <summary>
        ''' All members are plain strings with no checks, so any text or an empty string is accepted
        ''' as is, and a Nothing value writes no element.
        ''' </summary>
        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=0)> _
        Public Property addressType() As String
            Get
                Return Me.addressTypeField
            End Get
            Set(value As String)
                Me.addressTypeField = Value
                RaisePropertyChanged("addressType")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=1)> _
        Public Property street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = Value
                RaisePropertyChanged("street")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=2)> _
        Public Property houseNr() As String
            Get
                Return Me.houseNrField
            End Get
            Set(value As String)
                Me.houseNrField = Value
                RaisePropertyChanged("houseNr")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=3)> _
        Public Property zipCd() As String
            Get
                Return Me.zipCdField
            End Get
            Set(value As String)
                Me.zipCdField = Value
                RaisePropertyChanged("zipCd")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=4)> _
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = Value
                RaisePropertyChanged("city")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=5)> _
        Public Property regionCd() As String
            Get
                Return Me.regionCdField
            End Get
            Set(value As String)
                Me.regionCdField = Value
                RaisePropertyChanged("regionCd")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=6)> _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = Value
                RaisePropertyChanged("country")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=7)> _
        Public Property countryCd() As String
            Get
                Return Me.countryCdField
            End Get
            Set(value As String)
                Me.countryCdField = Value
                RaisePropertyChanged("countryCd")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        ''' <summary>
        ''' Each class declares its own copy of this helper because none of them shares a base
        ''' class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " plannedArrivalDetail "

    ''' <summary>
    ''' Details of one planned arrival, written in Order 0 to 8. The string and booleanType members
    ''' use the namespace named on their element, while keeper, trader and destination carry no
    ''' Namespace argument and land in the type's own namespace.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/animalTypes/")> _
    Public Class plannedArrivalDetail : Implements INotifyPropertyChanged

#Region " Private Members "

        Private supplyCdField As String
        Private keeperField As participantId
        ''' <summary>
        ''' Dates are held as strings, so no date format is checked or converted here; whatever text
        ''' is set is written out verbatim.
        ''' </summary>
        Private plannedDepartureDateField As String
        Private foodChainInfoField As booleanType
        ''' <summary>
        ''' Companion flag for foodChainInfo, exposed through foodChainInfoSpecified.
        ''' </summary>
        Private foodChainInfoFieldSpecified As Boolean
        Private foodChainInfoStandardField As booleanType
        Private foodChainInfoStandardFieldSpecified As Boolean
        Private traderField As participantId
        Private loadGroupField As String
        Private destinationField As participantId
        Private plannedDeliveryDateTimeField As String

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=0)> _
        Public Property supplyCd() As String
            Get
                Return Me.supplyCdField
            End Get
            Set(value As String)
                ' supplyCd is not checked against any list of codes here; any string is stored.
                Me.supplyCdField = Value
                RaisePropertyChanged("supplyCd")
            End Set
        End Property

        <XmlElement(Order:=1)> _
        Public Property keeper() As participantId
            Get
                Return Me.keeperField
            End Get
            Set(value As participantId)
                ' keeper, trader and destination hold participantId values directly. Nothing in
                ' these classes ties them to the participants listed in an addresses block.
                Me.keeperField = Value
                RaisePropertyChanged("keeper")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=2)> _
        Public Property plannedDepartureDate() As String
            Get
                Return Me.plannedDepartureDateField
            End Get
            Set(value As String)
                Me.plannedDepartureDateField = Value
                RaisePropertyChanged("plannedDepartureDate")
            End Set
        End Property

        ''' <summary>
        ''' Written only when foodChainInfoSpecified is True. Setting this property alone leaves the
        ''' flag False, and the element is dropped on output. When reading, the serializer sets the
        ''' flag True if the element was present.
        ''' </summary>
        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=3)> _
        Public Property foodChainInfo() As booleanType
            Get
                Return Me.foodChainInfoField
            End Get
            Set(value As booleanType)
                Me.foodChainInfoField = Value
                RaisePropertyChanged("foodChainInfo")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as an element of its own; the serializer
        ''' finds it by the pattern member name plus Specified. For example, with foodChainInfo set
        ''' and this flag False, the output goes supplyCd, keeper, plannedDepartureDate and then the
        ''' next present element, skipping Order 3.
        ''' </summary>
        <XmlIgnoreAttribute()> _
        Public Property foodChainInfoSpecified() As Boolean
            Get
                Return Me.foodChainInfoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.foodChainInfoFieldSpecified = Value
                RaisePropertyChanged("foodChainInfoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same Specified pairing as foodChainInfo, through
        ''' foodChainInfoStandardSpecified; both flags must be set for both elements to appear.
        ''' </summary>
        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=4)> _
        Public Property foodChainInfoStandard() As booleanType
            Get
                Return Me.foodChainInfoStandardField
            End Get
            Set(value As booleanType)
                Me.foodChainInfoStandardField = Value
                RaisePropertyChanged("foodChainInfoStandard")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property foodChainInfoStandardSpecified() As Boolean
            Get
                Return Me.foodChainInfoStandardFieldSpecified
            End Get
            Set(value As Boolean)
                Me.foodChainInfoStandardFieldSpecified = Value
                RaisePropertyChanged("foodChainInfoStandardSpecified")
            End Set
        End Property

        ''' <summary>
        ''' There is no Namespace argument, so unlike its string neighbours this element is placed
        ''' in the type's own namespace.
        ''' </summary>
        <XmlElement(Order:=5)> _
        Public Property trader() As participantId
            Get
                Return Me.traderField
            End Get
            Set(value As participantId)
                Me.traderField = Value
                RaisePropertyChanged("trader")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=6)> _
        Public Property loadGroup() As String
            Get
                Return Me.loadGroupField
            End Get
            Set(value As String)
                Me.loadGroupField = Value
                RaisePropertyChanged("loadGroup")
            End Set
        End Property

        <XmlElement(Order:=7)> _
        Public Property destination() As participantId
            Get
                Return Me.destinationField
            End Get
            Set(value As participantId)
                Me.destinationField = Value
                RaisePropertyChanged("destination")
            End Set
        End Property

        ''' <summary>
        ''' Last in the element order, so a reader expecting this sequence finds it after
        ''' destination.
        ''' </summary>
        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=8)> _
        Public Property plannedDeliveryDateTime() As String
            Get
                Return Me.plannedDeliveryDateTimeField
            End Get
            Set(value As String)
                Me.plannedDeliveryDateTimeField = Value
                RaisePropertyChanged("plannedDeliveryDateTime")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " participant "

    ''' <summary>
    ''' Name details for a participant keyed by a participantId. The id element uses the type's
    ''' namespace, while the name parts use the separate namespace named on each element.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/participantTypes/")> _
    Public Class participant : Implements INotifyPropertyChanged

#Region " Private Members "

        Private participant1Field As participantId
        Private preTitleField As String
        Private initialsField As String
        Private firstnameField As String
        Private prefixField As String
        Private surnameField As String
        Private postTitleField As String
        Private composedNameField As String

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        ''' <summary>
        ''' The property is called participant1, but the element name argument makes it read and
        ''' write as participant. Renaming the property leaves the XML unchanged; changing the
        ''' argument does not.
        ''' </summary>
        <XmlElement("participant", Order:=0)> _
        Public Property participant1() As participantId
            Get
                Return Me.participant1Field
            End Get
            Set(value As participantId)
                Me.participant1Field = Value
                RaisePropertyChanged("participant1")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=1)> _
        Public Property preTitle() As String
            Get
                Return Me.preTitleField
            End Get
            Set(value As String)
                Me.preTitleField = Value
                RaisePropertyChanged("preTitle")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=2)> _
        Public Property initials() As String
            Get
                Return Me.initialsField
            End Get
            Set(value As String)
                Me.initialsField = Value
                RaisePropertyChanged("initials")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=3)> _
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set(value As String)
                Me.firstnameField = Value
                RaisePropertyChanged("firstname")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=4)> _
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set(value As String)
                Me.prefixField = Value
                RaisePropertyChanged("prefix")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=5)> _
        Public Property surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = Value
                RaisePropertyChanged("surname")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=6)> _
        Public Property postTitle() As String
            Get
                Return Me.postTitleField
            End Get
            Set(value As String)
                Me.postTitleField = Value
                RaisePropertyChanged("postTitle")
            End Set
        End Property

        ''' <summary>
        ''' composedName is stored alongside the separate parts. Nothing here builds it from
        ''' preTitle, initials, firstname, prefix, surname or postTitle, so it can differ from them.
        ''' </summary>
        <XmlElement(Namespace:="http://ws.crvholding.com/participant/", Order:=7)> _
        Public Property composedName() As String
            Get
                Return Me.composedNameField
            End Get
            Set(value As String)
                Me.composedNameField = Value
                RaisePropertyChanged("composedName")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " addresses "

    ''' <summary>
    ''' A block of participants, addresses and one trader. The participant and address arrays are
    ''' separate lists with no link between their items, so pairing a participant with an address is
    ''' left to whoever reads them. Output puts all participant elements first, then all address
    ''' elements, then trader.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/animalTypes/")> _
    Public Class addresses : Implements INotifyPropertyChanged

#Region " Private Members "

        Private participantField() As participant
        Private addressField() As address
        Private traderField As participantId

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        ''' <summary>
        ''' The property shares its name with the participant type. The element name argument keeps
        ''' each array item written as a participant element.
        ''' </summary>
        <XmlElement("participant", Order:=0)> _
        Public Property participant() As participant()
            Get
                Return Me.participantField
            End Get
            Set(value As participant())
                Me.participantField = Value
                RaisePropertyChanged("participant")
            End Set
        End Property

        <XmlElement("address", Order:=1)> _
        Public Property address() As address()
            Get
                Return Me.addressField
            End Get
            Set(value As address())
                Me.addressField = Value
                RaisePropertyChanged("address")
            End Set
        End Property

        <XmlElement(Order:=2)> _
        Public Property trader() As participantId
            Get
                Return Me.traderField
            End Get
            Set(value As participantId)
                Me.traderField = Value
                RaisePropertyChanged("trader")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " breedFraction "

    ''' <summary>
    ''' One breed with its share. fraction is plain text, so neither a numeric range nor a total
    ''' across entries is checked here.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/animalTypes/")> _
    Public Class breedFraction : Implements INotifyPropertyChanged

#Region " Private Members "

        Private breedField As String
        Private fractionField As String

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=0)> _
        Public Property breed() As String
            Get
                Return Me.breedField
            End Get
            Set(value As String)
                Me.breedField = Value
                RaisePropertyChanged("breed")
            End Set
        End Property

        <XmlElement(Namespace:="http://ws.crvholding.com/animal/", Order:=1)> _
        Public Property fraction() As String
            Get
                Return Me.fractionField
            End Get
            Set(value As String)
                Me.fractionField = Value
                RaisePropertyChanged("fraction")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " plannedArrival "

    ''' <summary>
    ''' One planned arrival: animals, the single detail block, then breed fractions. For example,
    ''' two animals and one breed fraction serialize as the sibling sequence animal, animal,
    ''' plannedArrivalDetail, breedFraction.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/animalTypes/")> _
    Public Class plannedArrival : Implements INotifyPropertyChanged

#Region " Private Members "

        Private animalField() As animal
        Private plannedArrivalDetailField As plannedArrivalDetail
        Private breedFractionField() As breedFraction

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        <XmlElement("animal", Order:=0)> _
        Public Property animal() As animal()
            Get
                Return Me.animalField
            End Get
            Set(value As animal())
                Me.animalField = Value
                RaisePropertyChanged("animal")
            End Set
        End Property

        ''' <summary>
        ''' Unlike the two arrays around it, this member is one object, so at most one
        ''' plannedArrivalDetail element is written, and Nothing writes none.
        ''' </summary>
        <XmlElement(Order:=1)> _
        Public Property plannedArrivalDetail() As plannedArrivalDetail
            Get
                Return Me.plannedArrivalDetailField
            End Get
            Set(value As plannedArrivalDetail)
                Me.plannedArrivalDetailField = Value
                RaisePropertyChanged("plannedArrivalDetail")
            End Set
        End Property

        <XmlElement("breedFraction", Order:=2)> _
        Public Property breedFraction() As breedFraction()
            Get
                Return Me.breedFractionField
            End Get
            Set(value As breedFraction())
                Me.breedFractionField = Value
                RaisePropertyChanged("breedFraction")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#Region " listPlannedArrivalResponseType "

    ''' <summary>
    ''' Response body listing planned arrivals. For example, three plannedArrival items and one
    ''' addresses item serialize as three plannedArrival elements followed by one addresses element,
    ''' since Order puts every plannedArrival before any addresses.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), XmlTypeAttribute(Namespace:="http://ws.crvholding.com/animalMessages/")> _
    Public Class listPlannedArrivalResponseType : Implements INotifyPropertyChanged

#Region " Private Members "

        Private plannedArrivalField() As plannedArrival
        Private addressesField() As addresses

#End Region

#Region " Events "

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Public Properties "

        ''' <summary>
        ''' The fully qualified attribute name maps the same way as the short XmlElement form used
        ''' in the other classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("plannedArrival", Order:=0)> _
        Public Property plannedArrival() As plannedArrival()
            Get
                Return Me.plannedArrivalField
            End Get
            Set(value As plannedArrival())
                Me.plannedArrivalField = Value
                RaisePropertyChanged("plannedArrival")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("addresses", Order:=1)> _
        Public Property addresses() As addresses()
            Get
                Return Me.addressesField
            End Get
            Set(value As addresses())
                ' Assigning a new array replaces the reference and notifies listeners. Adding to
                ' or changing items in the existing array does not notify.
                Me.addressesField = Value
                RaisePropertyChanged("addresses")
            End Set
        End Property

#End Region

#Region " Protected Methods "

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

#End Region

#End Region


End Namespace
