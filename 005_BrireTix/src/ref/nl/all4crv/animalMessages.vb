' Plain data classes that an XmlSerializer-based client turns into XML messages and back, covering
' participant and animal identifiers, per-animal chain availability, a request to check chain
' availability for several animals, a request to change an animal's indication, and a response
' listing indications over a period. Each class keeps its values in private backing fields and
' exposes them through properties whose setters store the value and then raise PropertyChanged
' with the property's own name. Composite classes hold other classes from this file
' (participantId, animalId, chainValueAvailable, periodRange, and animalIndication), so one object
' graph becomes one nested XML tree. Every element carries an explicit Order, which fixes the
' element sequence on the wire, and the namespace on each element decides which schema namespace
' it is written in. All leaf values are strings, so dates, times, flags and codes pass through as
' text with no parsing or validation here.
Namespace ref.nl.all4crv

    ''' <summary>
    ''' Identifies a participant by a code, the kind of that code and a country code, written in
    ''' that order; used as the keeper in both indication messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/participantTypes/")>  _
    Public Class participantId
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields stay Nothing until set; XmlSerializer leaves out the element for a
        ''' Nothing string, so an unset field simply does not appear in the XML.
        ''' </summary>
        Private participantCodeField As String

        Private participantCodeTypeField As String

        Private countryCodeField As String

        ''' <summary>
        ''' Order 0 puts this element first; the serializer requires Order on every serialized
        ''' member once any member has one, so a new property must get the next Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/participant/", Order:=0)>  _
        Public Property participantCode() As String
            Get
                Return Me.participantCodeField
            End Get
            Set
                Me.participantCodeField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one, and also when XmlSerializer fills the object during deserialization.
                Me.RaisePropertyChanged("participantCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/participant/", Order:=1)>  _
        Public Property participantCodeType() As String
            Get
                Return Me.participantCodeTypeField
            End Get
            Set
                Me.participantCodeTypeField = value
                Me.RaisePropertyChanged("participantCodeType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/participant/", Order:=2)>  _
        Public Property countryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
                Me.RaisePropertyChanged("countryCode")
            End Set
        End Property

        ''' <summary>
        ''' Listeners get the property name in PropertyChangedEventArgs.PropertyName, matching the
        ''' string passed by each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without any
        ''' subscriber; it is Protected so a subclass can signal its own properties through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes whether a chain value is available for an animal, with its type, version, date and
    ''' time, serialized in that order in the animal namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class chainValueAvailable
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' All five fields are plain strings, so any text the service sends is accepted as-is;
        ''' callers must interpret availability flags and versions themselves.
        ''' </summary>
        Private chainAvailableField As String

        Private chainTypeField As String

        Private chainVersionField As String

        ''' <summary>
        ''' Date and time are kept as two separate strings rather than a DateTime, so their format
        ''' is whatever appears in the XML and nothing here converts or checks it.
        ''' </summary>
        Private chainDateField As String

        Private chainTimeField As String

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
        Public Property chainAvailable() As String
            Get
                Return Me.chainAvailableField
            End Get
            Set
                Me.chainAvailableField = value
                Me.RaisePropertyChanged("chainAvailable")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property chainType() As String
            Get
                Return Me.chainTypeField
            End Get
            Set
                Me.chainTypeField = value
                Me.RaisePropertyChanged("chainType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property chainVersion() As String
            Get
                Return Me.chainVersionField
            End Get
            Set
                Me.chainVersionField = value
                Me.RaisePropertyChanged("chainVersion")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
        Public Property chainDate() As String
            Get
                Return Me.chainDateField
            End Get
            Set
                Me.chainDateField = value
                Me.RaisePropertyChanged("chainDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=4)>  _
        Public Property chainTime() As String
            Get
                Return Me.chainTimeField
            End Get
            Set
                Me.chainTimeField = value
                Me.RaisePropertyChanged("chainTime")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs one animalId with its chainValueAvailable record, giving one availability result per
    ''' animal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class animalChainValueAvailable
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the object reference itself, so changes made later to the animalId's own
        ''' properties raise that object's event, not this one's.
        ''' </summary>
        Private animalField As animalId

        Private chainValueAvailableField As chainValueAvailable

        ''' <summary>
        ''' With no Namespace given, the animal element is written in this type's message namespace,
        ''' while its children keep the animal namespace declared on animalId's properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property animal() As animalId
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property chainValueAvailable() As chainValueAvailable
            Get
                Return Me.chainValueAvailableField
            End Get
            Set
                Me.chainValueAvailableField = value
                Me.RaisePropertyChanged("chainValueAvailable")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Identifies an animal by a number and the kind of that number; it is the shared animal key
    ''' used by the availability pair, the chain request and the modify request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class animalId
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private animalNumberField As String

        Private animalNumberTypeField As String

        ''' <summary>
        ''' animalNumber is written before animalNumberType because of Order 0 and 1; swapping the
        ''' Order values would change the element sequence the receiver sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
        Public Property animalNumber() As String
            Get
                Return Me.animalNumberField
            End Get
            Set
                Me.animalNumberField = value
                Me.RaisePropertyChanged("animalNumber")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property animalNumberType() As String
            Get
                Return Me.animalNumberTypeField
            End Get
            Set
                Me.animalNumberTypeField = value
                Me.RaisePropertyChanged("animalNumberType")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Asks for chain availability for one chain type over any number of animals; chainType is
    ''' written first and then one animal element per array entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class getFoodChainInfoAvailableRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private chainTypeField As String

        ''' <summary>
        ''' The array starts as Nothing; when it is Nothing or empty, no animal elements are written
        ''' at all.
        ''' </summary>
        Private animalField() As animalId

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
        Public Property chainType() As String
            Get
                Return Me.chainTypeField
            End Get
            Set
                Me.chainTypeField = value
                Me.RaisePropertyChanged("chainType")
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array property writes each entry as a repeated animal element
        ''' directly under the request, with no wrapping list element; for two animals the XML holds
        ''' chainType followed by two sibling animal elements, each with its animalNumber and
        ''' animalNumberType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("animal", Order:=1)>  _
        Public Property animal() As animalId()
            Get
                Return Me.animalField
            End Get
            Set
                ' Only replacing the whole array raises the event; writing into one slot of the
                ' existing array changes the data without any notification.
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Changes one indication for one animal on behalf of a keeper, carrying the indication, its
    ''' date and time, the certainty before and after, and the keeper's action, in that fixed order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class modifyAnimalIndicationRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private keeperField As participantId

        Private animalField As animalId

        Private indicationField As String

        Private indicationDateTimeField As String

        ''' <summary>
        ''' The old and new certainty are sent side by side, so the caller must fill both to
        ''' describe the change; nothing here compares them or requires them to differ.
        ''' </summary>
        Private indicationCertaintyOldField As String

        Private indicationCertaintyNewField As String

        Private actionByKeeperField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property keeper() As participantId
            Get
                Return Me.keeperField
            End Get
            Set
                Me.keeperField = value
                Me.RaisePropertyChanged("keeper")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property animal() As animalId
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property indication() As String
            Get
                Return Me.indicationField
            End Get
            Set
                Me.indicationField = value
                Me.RaisePropertyChanged("indication")
            End Set
        End Property

        ''' <summary>
        ''' Unlike its neighbours this element has no Namespace, so it is written in the message
        ''' namespace rather than the animal namespace; giving it one would change where the
        ''' receiver looks for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property indicationDateTime() As String
            Get
                Return Me.indicationDateTimeField
            End Get
            Set
                Me.indicationDateTimeField = value
                Me.RaisePropertyChanged("indicationDateTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=4)>  _
        Public Property indicationCertaintyOld() As String
            Get
                Return Me.indicationCertaintyOldField
            End Get
            Set
                Me.indicationCertaintyOldField = value
                Me.RaisePropertyChanged("indicationCertaintyOld")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=5)>  _
        Public Property indicationCertaintyNew() As String
            Get
                Return Me.indicationCertaintyNewField
            End Get
            Set
                Me.indicationCertaintyNewField = value
                Me.RaisePropertyChanged("indicationCertaintyNew")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=6)>  _
        Public Property actionByKeeper() As String
            Get
                Return Me.actionByKeeperField
            End Get
            Set
                Me.actionByKeeperField = value
                Me.RaisePropertyChanged("actionByKeeper")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response listing indications for a keeper, with the queried indication, certainty, active
    ''' flag and period, followed by the matching animalIndication records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class listAnimalIndicationResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private keeperField As participantId

        Private indicationField As String

        Private indicationCertaintyField As String

        Private activeField As String

        Private periodField As periodRange

        ''' <summary>
        ''' Deserialization leaves this Nothing when the response holds no animalIndication
        ''' elements, so readers should check for Nothing before looping.
        ''' </summary>
        Private animalIndicationField() As animalIndication

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property keeper() As participantId
            Get
                Return Me.keeperField
            End Get
            Set
                Me.keeperField = value
                Me.RaisePropertyChanged("keeper")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property indication() As String
            Get
                Return Me.indicationField
            End Get
            Set
                Me.indicationField = value
                Me.RaisePropertyChanged("indication")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property indicationCertainty() As String
            Get
                Return Me.indicationCertaintyField
            End Get
            Set
                Me.indicationCertaintyField = value
                Me.RaisePropertyChanged("indicationCertainty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
        Public Property active() As String
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
                Me.RaisePropertyChanged("active")
            End Set
        End Property

        ''' <summary>
        ''' The period is a nested periodRange object written as its own element after active and
        ''' before the repeated animalIndication elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property period() As periodRange
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = value
                Me.RaisePropertyChanged("period")
            End Set
        End Property

        ''' <summary>
        ''' Each array entry appears as a repeated animalIndication element placed last among this
        ''' type's elements because of Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("animalIndication", Order:=5)>  _
        Public Property animalIndication() As animalIndication()
            Get
                Return Me.animalIndicationField
            End Get
            Set
                Me.animalIndicationField = value
                Me.RaisePropertyChanged("animalIndication")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a begin date and end date as strings in the common namespace; nothing checks that the
    ''' begin date comes before the end date or that either is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Public Class periodRange
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private beginDateField As String

        Private endDateField As String

        ''' <summary>
        ''' beginDate is always written before endDate when both are set; a Nothing value drops its
        ''' element, leaving an open-ended range in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property beginDate() As String
            Get
                Return Me.beginDateField
            End Get
            Set
                Me.beginDateField = value
                Me.RaisePropertyChanged("beginDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=1)>  _
        Public Property endDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
