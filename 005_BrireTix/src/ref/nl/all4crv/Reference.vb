' XML-serializable data types for animal indication messages: a request to list indications by
' filter, a request to add indications for a keeper, the indication record itself, and the animal,
' group, pedigree and participant-number types they reference. Every class keeps its values in
' private backing fields behind properties whose setters assign the field and then raise
' PropertyChanged with that property's name, so observers and data bindings see each assignment.
' XmlSerializer uses the Order arguments to fix the element sequence and the Namespace arguments
' to decide which XML namespace each element is written in. A caller fills a request object's
' properties, and the serializer walks them in Order, nesting child objects and repeating array
' items as sibling elements.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.all4crv
    
    ''' <summary>
    ''' One indication for one animal: the animal can be identified by animalId or by
    ''' participantAnimalId, and the indication's value, time, expiry, certainty, keeper action and
    ''' indicating participant travel with it. Times and certainty are plain strings, so nothing
    ''' here parses, checks or orders the dates, and an expiry earlier than the indication time
    ''' passes through unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class animalIndication
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private animalField As animalId
        
        Private participantAnimalField As participantAnimalId
        
        Private indicationField As String
        
        Private indicationDateTimeField As String
        
        Private indicationExpirationDateTimeField As String
        
        Private indicationCertaintyField As String
        
        Private actionByKeeperField As String
        
        Private indicatorField As participantId
        
        ''' <summary>
        ''' Once any member of a class sets Order, XmlSerializer requires Order on every serialized
        ''' member, so a property added here needs its own Order value or serialization fails when
        ''' the serializer is created. Order 0 puts animal first, ahead of participantAnimal at 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property animal() As animalId
            Get
                Return Me.animalField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads the
                ' property back already sees the new value. No equality check is made, so
                ' assigning the same value again still raises the event.
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property participantAnimal() As participantAnimalId
            Get
                Return Me.participantAnimalField
            End Get
            Set
                Me.participantAnimalField = value
                Me.RaisePropertyChanged("participantAnimal")
            End Set
        End Property
        
        ''' <summary>
        ''' The Namespace argument qualifies this element with the animal namespace rather than the
        ''' animalTypes namespace of the class, so a reader matching on the fully qualified name
        ''' finds it only there; removing or changing the argument moves the element into another
        ''' namespace.
        ''' </summary>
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
        ''' Held as a string, so whatever text the caller supplies is written verbatim; any date
        ''' format must be produced by the caller before assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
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
        Public Property indicationExpirationDateTime() As String
            Get
                Return Me.indicationExpirationDateTimeField
            End Get
            Set
                Me.indicationExpirationDateTimeField = value
                Me.RaisePropertyChanged("indicationExpirationDateTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=5)>  _
        Public Property indicationCertainty() As String
            Get
                Return Me.indicationCertaintyField
            End Get
            Set
                Me.indicationCertaintyField = value
                Me.RaisePropertyChanged("indicationCertainty")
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
        
        ''' <summary>
        ''' Order 7 makes indicator the last child element, after actionByKeeper at 6; a Nothing
        ''' value means the element is left out of the output rather than written empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property indicator() As participantId
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
                Me.RaisePropertyChanged("indicator")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all the setters above; in Visual Basic RaiseEvent does nothing when no handler
        ''' is attached, so setting properties with no subscribers is harmless.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise change notifications for its own properties
        ''' through the same event; propertyName must match the property's name for bindings to
        ''' refresh the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A participant-specific animal number, with numberType and numberSubType telling how
    ''' participantAnimalNr is to be read; all three are written in the animal namespace in the
    ''' order type, subtype, number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class participantAnimalId
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private numberTypeField As String
        
        Private numberSubTypeField As String
        
        Private participantAnimalNrField As String
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
        Public Property numberType() As String
            Get
                Return Me.numberTypeField
            End Get
            Set
                Me.numberTypeField = value
                Me.RaisePropertyChanged("numberType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property numberSubType() As String
            Get
                Return Me.numberSubTypeField
            End Get
            Set
                Me.numberSubTypeField = value
                Me.RaisePropertyChanged("numberSubType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property participantAnimalNr() As String
            Get
                Return Me.participantAnimalNrField
            End Get
            Set
                Me.participantAnimalNrField = value
                Me.RaisePropertyChanged("participantAnimalNr")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter criteria for listing indications: keeper picks whose animals, indication and
    ''' certainty narrow the kind, active and period narrow by state and time, and animal optionally
    ''' restricts to specific animals. Any property left as Nothing is omitted from the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class listAnimalIndicationRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keeperField As participantId
        
        Private indicationField As String
        
        Private indicationCertaintyField As String
        
        ''' <summary>
        ''' Kept as a string rather than a Boolean, so the caller must supply the exact text value
        ''' the message expects.
        ''' </summary>
        Private activeField As String
        
        Private periodField As periodRange
        
        ''' <summary>
        ''' Array of identifiers; Nothing means no animal elements are written, while an empty array
        ''' also produces none.
        ''' </summary>
        Private animalField() As animalId
        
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
        ''' XmlElement with the name "animal" on an array writes each item as a repeated sibling
        ''' element with no wrapping element. For example two animalId entries serialize as two
        ''' consecutive animal elements right after period; on reading, the repeated elements are
        ''' gathered back into this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("animal", Order:=5)>  _
        Public Property animal() As animalId()
            Get
                Return Me.animalField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; changing an item inside
                ' the existing array does not notify anyone.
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
    ''' Request to add indications: a keeper plus any number of animalIndication records, each
    ''' record carrying its own animal and indicator.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class addAnimalIndicationRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keeperField As participantId
        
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
        
        ''' <summary>
        ''' Each animalIndication in the array becomes its own repeated animalIndication element
        ''' after keeper, following the same unwrapped pattern as the animal list in the list
        ''' request; the element order inside each item comes from animalIndication's own Order
        ''' values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("animalIndication", Order:=1)>  _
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
    ''' A group an animal belongs to, described by a type, a code and a display name, all as strings
    ''' in the animal namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class animalGroup
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private animalGroupTypeField As String
        
        Private animalGroupCodeField As String
        
        Private animalGroupNameField As String
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
        Public Property animalGroupType() As String
            Get
                Return Me.animalGroupTypeField
            End Get
            Set
                Me.animalGroupTypeField = value
                Me.RaisePropertyChanged("animalGroupType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property animalGroupCode() As String
            Get
                Return Me.animalGroupCodeField
            End Get
            Set
                Me.animalGroupCodeField = value
                Me.RaisePropertyChanged("animalGroupCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property animalGroupName() As String
            Get
                Return Me.animalGroupNameField
            End Get
            Set
                Me.animalGroupNameField = value
                Me.RaisePropertyChanged("animalGroupName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Parent pair of an animal, holding full animal objects rather than bare identifiers, so a
    ''' serialized pedigree nests each parent's details inside sire and dam.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class pedigree
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sireField As animal
        
        Private damField As animal
        
        ''' <summary>
        ''' Sire is written before dam because of Order 0 and 1; either may be Nothing, and that
        ''' parent's element is then omitted rather than emitted empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property sire() As animal
            Get
                Return Me.sireField
            End Get
            Set
                Me.sireField = value
                Me.RaisePropertyChanged("sire")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property dam() As animal
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
                Me.RaisePropertyChanged("dam")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Descriptive record of one animal: its identifier followed by short number, sex, hair colour,
    ''' birth and death dates, name, breed composition and red factor, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Public Class animal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private animalIdField As animalId
        
        Private animalNumberShortField As String
        
        Private sexField As String
        
        Private colourHairField As String
        
        Private birthDateField As String
        
        Private deathDateField As String
        
        Private animalNameField As String
        
        Private breedCompositionField As String
        
        Private redFactorField As String
        
        ''' <summary>
        ''' The property and its type share the name animalId; the element name also comes from the
        ''' property name, so renaming the property changes the XML element name unless an explicit
        ''' name is added to the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property animalId() As animalId
            Get
                Return Me.animalIdField
            End Get
            Set
                Me.animalIdField = value
                Me.RaisePropertyChanged("animalId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property animalNumberShort() As String
            Get
                Return Me.animalNumberShortField
            End Get
            Set
                Me.animalNumberShortField = value
                Me.RaisePropertyChanged("animalNumberShort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
        Public Property colourHair() As String
            Get
                Return Me.colourHairField
            End Get
            Set
                Me.colourHairField = value
                Me.RaisePropertyChanged("colourHair")
            End Set
        End Property
        
        ''' <summary>
        ''' Birth and death dates are strings, so an animal that is still alive is represented by
        ''' leaving deathDate as Nothing, which omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=4)>  _
        Public Property birthDate() As String
            Get
                Return Me.birthDateField
            End Get
            Set
                Me.birthDateField = value
                Me.RaisePropertyChanged("birthDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=5)>  _
        Public Property deathDate() As String
            Get
                Return Me.deathDateField
            End Get
            Set
                Me.deathDateField = value
                Me.RaisePropertyChanged("deathDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=6)>  _
        Public Property animalName() As String
            Get
                Return Me.animalNameField
            End Get
            Set
                Me.animalNameField = value
                Me.RaisePropertyChanged("animalName")
            End Set
        End Property
        
        ''' <summary>
        ''' Breed composition is carried as a single string; any parsing into breeds and shares is
        ''' left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=7)>  _
        Public Property breedComposition() As String
            Get
                Return Me.breedCompositionField
            End Get
            Set
                Me.breedCompositionField = value
                Me.RaisePropertyChanged("breedComposition")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element in the sequence at Order 8; a new member added after it needs Order 9 or
        ''' higher to keep the existing order intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=8)>  _
        Public Property redFactor() As String
            Get
                Return Me.redFactorField
            End Get
            Set
                Me.redFactorField = value
                Me.RaisePropertyChanged("redFactor")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification event as the other classes; listeners receive the property name as
        ''' given in the setter's RaisePropertyChanged call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
