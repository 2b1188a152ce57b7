' Defines the data classes that the XML serializer maps to and from web service messages. There
' are two request/response pairs: one lists the pedigree records of a keeper's herd, the other
' fetches a keeper's average herd weight for a year and quarter. A further standalone class ties a
' set of animal ids to one planned arrival detail. The records nest into one another and into
' other types, such as animalId, pedigree, participantId, participantAnimalId, animalGroup and
' plannedArrivalDetail. Every class follows the same pattern: each property has a private backing
' field, an XmlElement Order that fixes its place in the element sequence, and a setter that
' stores the value and then raises PropertyChanged through the class's own RaisePropertyChanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.all4crv

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
Partial Public Class animalPedigree
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Identifies the animal this pedigree record describes. It is written first and uses the
    ''' class's own XML namespace, while the string fields after it use the animal namespace.
    ''' </summary>
    Private animalField As animalId
    
    ''' <summary>
    ''' The short number, name and farmer's number are plain strings. Orders 1 to 3 keep them in
    ''' that sequence right after the animal element.
    ''' </summary>
    Private animalNrShortField As String
    
    Private animalNameField As String
    
    Private farmersAnimalNrField As String
    
    Private sexField As String
    
    ''' <summary>
    ''' The birth date is kept as raw text, and nothing here parses or checks its format. Any date
    ''' arithmetic therefore needs an explicit conversion by the caller.
    ''' </summary>
    Private birthDateField As String
    
    Private colourHairField As String
    
    ''' <summary>
    ''' The property and its type share the name pedigree, so the nested element is written under
    ''' that name at Order 7.
    ''' </summary>
    Private pedigreeField As pedigree
    
    ''' <summary>
    ''' Serialized as repeated participantAnimal elements placed directly inside the record, with no
    ''' wrapping container element. A Nothing array writes no elements at all.
    ''' </summary>
    Private participantAnimalField() As participantAnimalId
    
    ''' <summary>
    ''' Same inline layout as participantAnimal: each animalGroup becomes its own groupCode element,
    ''' and Order 9 makes these the last children of the record.
    ''' </summary>
    Private groupCodeField() As animalGroup
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property animal() As animalId
        Get
            Return Me.animalField
        End Get
        Set
            ' The value is stored before the notification is raised, so a handler that reads the
            ' property back sees the new value.
            Me.animalField = value
            ' The event fires on every assignment, even when the new value equals the old one.
            ' Listeners may therefore receive repeated notifications for the same data.
            Me.RaisePropertyChanged("animal")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
    Public Property animalNrShort() As String
        Get
            Return Me.animalNrShortField
        End Get
        Set
            Me.animalNrShortField = value
            Me.RaisePropertyChanged("animalNrShort")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
    Public Property animalName() As String
        Get
            Return Me.animalNameField
        End Get
        Set
            Me.animalNameField = value
            Me.RaisePropertyChanged("animalName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
    Public Property farmersAnimalNr() As String
        Get
            Return Me.farmersAnimalNrField
        End Get
        Set
            Me.farmersAnimalNrField = value
            Me.RaisePropertyChanged("farmersAnimalNr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=4)>  _
    Public Property sex() As String
        Get
            Return Me.sexField
        End Get
        Set
            Me.sexField = value
            Me.RaisePropertyChanged("sex")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=5)>  _
    Public Property birthDate() As String
        Get
            Return Me.birthDateField
        End Get
        Set
            Me.birthDateField = value
            Me.RaisePropertyChanged("birthDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=6)>  _
    Public Property colourHair() As String
        Get
            Return Me.colourHairField
        End Get
        Set
            Me.colourHairField = value
            Me.RaisePropertyChanged("colourHair")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property pedigree() As pedigree
        Get
            Return Me.pedigreeField
        End Get
        Set
            Me.pedigreeField = value
            Me.RaisePropertyChanged("pedigree")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("participantAnimal", Order:=8)>  _
    Public Property participantAnimal() As participantAnimalId()
        Get
            ' Returns the stored array itself. Replacing an element inside it changes this record
            ' without raising PropertyChanged, because only the setter notifies.
            Return Me.participantAnimalField
        End Get
        Set
            Me.participantAnimalField = value
            Me.RaisePropertyChanged("participantAnimal")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("groupCode", Order:=9)>  _
    Public Property groupCode() As animalGroup()
        Get
            Return Me.groupCodeField
        End Get
        Set
            Me.groupCodeField = value
            Me.RaisePropertyChanged("groupCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Bindings and other listeners subscribe here. Each class declares its own event, since none
    ''' of them shares a base class beyond Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' All setters in this class route through this helper. It is protected so that another partial
    ''' part or a derived class can raise the same notification.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sends Me as the sender and the exact property name chosen by the setter. Handlers keyed
        ' on property names therefore refresh the matching member; a misspelled name here would
        ' silently break them.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
Partial Public Class listHerdPedigreeResponseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Identifies the keeper the listed pedigrees belong to. Order 0 places it before all
    ''' animalPedigree records.
    ''' </summary>
    Private keeperField As participantId
    
    ''' <summary>
    ''' One animalPedigree element is written per animal, repeated inline after keeper. The element
    ''' name matches the class name, so this property and its element type are both called
    ''' animalPedigree.
    ''' </summary>
    Private animalPedigreeField() As animalPedigree
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("animalPedigree", Order:=1)>  _
    Public Property animalPedigree() As animalPedigree()
        Get
            ' The array is returned as stored; replacing its elements raises no notification.
            Return Me.animalPedigreeField
        End Get
        Set
            Me.animalPedigreeField = value
            Me.RaisePropertyChanged("animalPedigree")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
Partial Public Class listHerdPedigreeRequestType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The keeper is the only input of the pedigree request. If it is Nothing, the serializer
    ''' leaves the keeper element out of the message entirely.
    ''' </summary>
    Private keeperField As participantId
    
    '''<remarks/>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
Partial Public Class herdWeightCategory
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The category code is free text. Nothing in this class limits which codes are accepted.
    ''' </summary>
    Private categoryCdField As String
    
    ''' <summary>
    ''' Both averages are strings rather than numbers. A value such as 12.5 stays exactly as it
    ''' appeared in the message, so it must be parsed before any arithmetic.
    ''' </summary>
    Private avgNoAnimalsField As String
    
    Private avgWeightAnimalsField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
    Public Property categoryCd() As String
        Get
            ' Getters return the field unchanged, with no defaulting. An element missing from the
            ' message therefore reads back as Nothing.
            Return Me.categoryCdField
        End Get
        Set
            Me.categoryCdField = value
            Me.RaisePropertyChanged("categoryCd")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
    Public Property avgNoAnimals() As String
        Get
            Return Me.avgNoAnimalsField
        End Get
        Set
            Me.avgNoAnimalsField = value
            Me.RaisePropertyChanged("avgNoAnimals")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
    Public Property avgWeightAnimals() As String
        Get
            Return Me.avgWeightAnimalsField
        End Get
        Set
            Me.avgWeightAnimalsField = value
            Me.RaisePropertyChanged("avgWeightAnimals")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/dictionaryTypes/")>  _
Partial Public Class timePeriod
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The begin and end of the period are each split into separate date and time strings, all in
    ''' the common namespace.
    ''' </summary>
    Private beginDateField As String
    
    ''' <summary>
    ''' Nothing here enforces that the end lies after the begin, or that a date and its time are
    ''' filled in together. A period with only beginDate set is accepted as is.
    ''' </summary>
    Private beginTimeField As String
    
    Private endDateField As String
    
    Private endTimeField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=1)>  _
    Public Property beginTime() As String
        Get
            Return Me.beginTimeField
        End Get
        Set
            Me.beginTimeField = value
            Me.RaisePropertyChanged("beginTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=2)>  _
    Public Property endDate() As String
        Get
            ' The end date is returned as raw text; comparing it with beginDate needs parsing
            ' first, since comparing the strings only orders them correctly when both use the same
            ' fixed-width format.
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=3)>  _
    Public Property endTime() As String
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
            Me.RaisePropertyChanged("endTime")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
Partial Public Class averageHerdWeight
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Keeper identity for the weight result, written first at Order 0.
    ''' </summary>
    Private keeperField As participantId
    
    ''' <summary>
    ''' The reference period is a nested timePeriod element placed between keeper and the category
    ''' results.
    ''' </summary>
    Private referencePeriodField As timePeriod
    
    ''' <summary>
    ''' One herdWeightCategoryResult element is written per category, repeated inline. The element
    ''' name differs from the type name herdWeightCategory, so the explicit name in the attribute
    ''' governs the XML.
    ''' </summary>
    Private herdWeightCategoryResultField() As herdWeightCategory
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property referencePeriod() As timePeriod
        Get
            Return Me.referencePeriodField
        End Get
        Set
            Me.referencePeriodField = value
            Me.RaisePropertyChanged("referencePeriod")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("herdWeightCategoryResult", Order:=2)>  _
    Public Property herdWeightCategoryResult() As herdWeightCategory()
        Get
            ' Returns the stored array reference. Adding or replacing categories through it
            ' bypasses PropertyChanged.
            Return Me.herdWeightCategoryResultField
        End Get
        Set
            Me.herdWeightCategoryResultField = value
            Me.RaisePropertyChanged("herdWeightCategoryResult")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
Partial Public Class getAverageHerdWeightResponseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single wrapper holds the whole weight result. When it is Nothing, the response element is
    ''' written with no child.
    ''' </summary>
    Private averageHerdWeightResultField As averageHerdWeight
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property averageHerdWeightResult() As averageHerdWeight
        Get
            Return Me.averageHerdWeightResultField
        End Get
        Set
            Me.averageHerdWeightResultField = value
            Me.RaisePropertyChanged("averageHerdWeightResult")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
Partial Public Class getAverageHerdWeightRequestType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The request writes keeper, year and quarter in that order, as fixed by Orders 0, 1 and 2.
    ''' </summary>
    Private keeperField As participantId
    
    ''' <summary>
    ''' The year is a plain string sent exactly as set, with no numeric or range check.
    ''' </summary>
    Private yearField As String
    
    ''' <summary>
    ''' The quarter is text too. A value such as 5 is sent unchanged, because nothing here limits it
    ''' to the four quarters of a year.
    ''' </summary>
    Private quarterField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property year() As String
        Get
            Return Me.yearField
        End Get
        Set
            Me.yearField = value
            Me.RaisePropertyChanged("year")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property quarter() As String
        Get
            Return Me.quarterField
        End Get
        Set
            Me.quarterField = value
            Me.RaisePropertyChanged("quarter")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
Partial Public Class animalArrivalDetail
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Several animalId elements may come before the single plannedArrivalDetail. One detail object
    ''' thus applies to every id in the array.
    ''' </summary>
    Private animalIdField() As animalId
    
    ''' <summary>
    ''' A single arrival detail shared by all ids listed before it, written after them because of
    ''' Order 1.
    ''' </summary>
    Private plannedArrivalDetailField As plannedArrivalDetail
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("animalId", Order:=0)>  _
    Public Property animalId() As animalId()
        Get
            ' Returns the array as stored. Editing its contents neither copies it nor raises
            ' PropertyChanged.
            Return Me.animalIdField
        End Get
        Set
            Me.animalIdField = value
            Me.RaisePropertyChanged("animalId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property plannedArrivalDetail() As plannedArrivalDetail
        Get
            Return Me.plannedArrivalDetailField
        End Get
        Set
            Me.plannedArrivalDetailField = value
            Me.RaisePropertyChanged("plannedArrivalDetail")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification path as the other classes; with no handler attached, RaiseEvent does
        ' nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
