' Defines the XML messages for a planned-departure service: requests to add, delete and list
' planned departures, the list response, and the status and message records that a reply can
' carry. Each class keeps private backing fields behind public properties. XmlElementAttribute
' Order values on those properties fix the sequence of child elements, and Namespace values move
' some elements out of the namespace of the enclosing type. The classes nest: an add request holds
' animalSupplyChainValue items, each of which wraps an animalSupplyId, and a serviceMessage holds
' serviceMessageDetail items, each of which holds codeDetail items. Every setter stores its value
' and then raises PropertyChanged with the property's name, so observers also see the assignments
' XmlSerializer makes while reading a message.
Option Explicit On
Option Infer Off
Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.all4crv
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Partial Public Class animalSupplyId
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned. With the default IsNullable of False, a Nothing reference
        ''' is left out of the written XML instead of being emitted as an empty or nil element.
        ''' </summary>
        Private animalField As animalId
        
        Private supplyTypeField As String
        
        Private supplyCdField As String
        
        ''' <summary>
        ''' Kept as text, so nothing here parses or checks a date format. Whatever string is
        ''' assigned is written unchanged, and whatever arrives in the element is stored unchanged.
        ''' </summary>
        Private plannedDepartureDateField As String
        
        Private traderField As participantId
        
        Private destinationField As participantId
        
        ''' <summary>
        ''' Orders 0 through 5 set the element sequence for this type. XmlSerializer refuses a class
        ''' where some serialized members carry Order and others do not, so any property added here
        ''' needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property animal() As animalId
            Get
                Return Me.animalField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads animal
                ' sees the new value. There is no equality check, so assigning the same reference
                ' again still raises the event.
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property
        
        ''' <summary>
        ''' This element-level Namespace overrides the animalTypes namespace taken from
        ''' XmlTypeAttribute. When reading, an element named supplyType in any other namespace does
        ''' not match, and the property stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property supplyType() As String
            Get
                Return Me.supplyTypeField
            End Get
            Set
                Me.supplyTypeField = value
                Me.RaisePropertyChanged("supplyType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property supplyCd() As String
            Get
                Return Me.supplyCdField
            End Get
            Set
                Me.supplyCdField = value
                Me.RaisePropertyChanged("supplyCd")
            End Set
        End Property
        
        ''' <summary>
        ''' The string properties at orders 1 to 3 all live in the animal namespace. The
        ''' object-typed properties at orders 0, 4 and 5 keep the type's own namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
        Public Property plannedDepartureDate() As String
            Get
                Return Me.plannedDepartureDateField
            End Get
            Set
                Me.plannedDepartureDateField = value
                Me.RaisePropertyChanged("plannedDepartureDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property trader() As participantId
            Get
                Return Me.traderField
            End Get
            Set
                Me.traderField = value
                Me.RaisePropertyChanged("trader")
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the participantId type with trader, so both elements have the same inner shape
        ''' and differ only in element name and position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property destination() As participantId
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
                Me.RaisePropertyChanged("destination")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class raises this event. When no handler is attached, RaiseEvent
        ''' does nothing, so objects used only for serialization behave the same either way.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for members it adds. The name passed
        ''' must match the property name exactly, because binding code looks properties up by that
        ''' string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class listPlannedDepartureResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Uses the same participantId type as the keeper of each request class, so a caller can
        ''' copy the keeper from its request onto a comparison with the response.
        ''' </summary>
        Private keeperField As participantId
        
        ''' <summary>
        ''' Holds the repeated animalSupplyPlannedDeparture elements of the response. It stays
        ''' Nothing until it is assigned, either by the reader or by a caller.
        ''' </summary>
        Private animalSupplyPlannedDepartureField() As animalSupplyPlannedDeparture
        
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
        ''' Giving an element name on an array property makes each item a sibling element directly
        ''' under the response, with no wrapping list element. An empty or Nothing array writes no
        ''' such elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("animalSupplyPlannedDeparture", Order:=1)>  _
        Public Property animalSupplyPlannedDeparture() As animalSupplyPlannedDeparture()
            Get
                Return Me.animalSupplyPlannedDepartureField
            End Get
            Set
                ' The event fires only when the whole array is replaced. Changing one item inside
                ' the existing array goes through no setter here and raises nothing.
                Me.animalSupplyPlannedDepartureField = value
                Me.RaisePropertyChanged("animalSupplyPlannedDeparture")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class listPlannedDepartureRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keeperField As participantId
        
        ''' <summary>
        ''' Supplies the period filter for the listing. If it is left Nothing, the period element is
        ''' left out of the request.
        ''' </summary>
        Private periodField As periodRange
        
        Private supplyTypeField As String
        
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
        ''' Placed in the animal namespace, like the supplyType of animalSupplyId. Both therefore
        ''' use the same qualified element name even though their containing types differ.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=2)>  _
        Public Property supplyType() As String
            Get
                Return Me.supplyTypeField
            End Get
            Set
                Me.supplyTypeField = value
                Me.RaisePropertyChanged("supplyType")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class deletePlannedDepartureRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The keeper comes first (Order 0) in every request class here, ahead of the repeated
        ''' items.
        ''' </summary>
        Private keeperField As participantId
        
        ''' <summary>
        ''' Uses the same animalSupplyId type that animalSupplyChainValue wraps in the add request,
        ''' so an entry is deleted by a key that has exactly the shape it was added with.
        ''' </summary>
        Private animalSupplyIdField() As animalSupplyId
        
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
        ''' Each array item becomes one animalSupplyId element, and the items are written in array
        ''' order. A Nothing or empty array writes none, so the request then carries only the
        ''' keeper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("animalSupplyId", Order:=1)>  _
        Public Property animalSupplyId() As animalSupplyId()
            Get
                Return Me.animalSupplyIdField
            End Get
            Set
                Me.animalSupplyIdField = value
                Me.RaisePropertyChanged("animalSupplyId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class animalSupplyChainValue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Wraps one key with its chainValue for the add request. Neither property overrides the
        ''' namespace, so both elements stay in the animalMessages namespace.
        ''' </summary>
        Private animalSupplyIdField As animalSupplyId
        
        Private chainValueField As chainValue
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property animalSupplyId() As animalSupplyId
            Get
                Return Me.animalSupplyIdField
            End Get
            Set
                ' Replacing the key object raises the event here. Later edits made through the
                ' inner object's own setters raise its PropertyChanged event, not this one.
                Me.animalSupplyIdField = value
                Me.RaisePropertyChanged("animalSupplyId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property chainValue() As chainValue
            Get
                Return Me.chainValueField
            End Get
            Set
                Me.chainValueField = value
                Me.RaisePropertyChanged("chainValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class addPlannedDepartureRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keeperField As participantId
        
        ''' <summary>
        ''' Holds one animalSupplyChainValue per departure being added. Each item is written as a
        ''' sibling element under the request, in array order, after keeper.
        ''' </summary>
        Private animalSupplyChainValueField() As animalSupplyChainValue
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("animalSupplyChainValue", Order:=1)>  _
        Public Property animalSupplyChainValue() As animalSupplyChainValue()
            Get
                Return Me.animalSupplyChainValueField
            End Get
            Set
                ' Like the other array setters, this one stores the reference the caller passes.
                ' Later changes that the caller makes to that array's items are visible through
                ' this property without any event.
                Me.animalSupplyChainValueField = value
                Me.RaisePropertyChanged("animalSupplyChainValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Partial Public Class codeDetail
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two strings form a key/value pair. No code here restricts which keyId values may
        ''' occur or links a keyId to the allowed values for keyValue.
        ''' </summary>
        Private keyIdField As String
        
        Private keyValueField As String
        
        ''' <summary>
        ''' The type sits in the commonTypes namespace, while its elements use the common namespace.
        ''' A reader that qualifies keyId with commonTypes will not find it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property keyId() As String
            Get
                Return Me.keyIdField
            End Get
            Set
                Me.keyIdField = value
                Me.RaisePropertyChanged("keyId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=1)>  _
        Public Property keyValue() As String
            Get
                Return Me.keyValueField
            End Get
            Set
                Me.keyValueField = value
                Me.RaisePropertyChanged("keyValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Partial Public Class serviceMessageDetail
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private serviceStatusField As String
        
        ''' <summary>
        ''' This is the only member of this class without a Namespace override, so codeDetail
        ''' elements stay in commonTypes while the string elements move to common.
        ''' </summary>
        Private codeDetailField() As codeDetail
        
        Private messageCodeField As String
        
        Private messageTextField As String
        
        Private messageTypeField As String
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property serviceStatus() As String
            Get
                Return Me.serviceStatusField
            End Get
            Set
                Me.serviceStatusField = value
                Me.RaisePropertyChanged("serviceStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 1, the codeDetail items sit between serviceStatus and messageCode in the
        ''' written XML, not after the message fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("codeDetail", Order:=1)>  _
        Public Property codeDetail() As codeDetail()
            Get
                Return Me.codeDetailField
            End Get
            Set
                Me.codeDetailField = value
                Me.RaisePropertyChanged("codeDetail")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=2)>  _
        Public Property messageCode() As String
            Get
                Return Me.messageCodeField
            End Get
            Set
                Me.messageCodeField = value
                Me.RaisePropertyChanged("messageCode")
            End Set
        End Property
        
        ''' <summary>
        ''' messageText, like every string member here, is written only when it is not Nothing. An
        ''' empty string is still written, as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=3)>  _
        Public Property messageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                Me.RaisePropertyChanged("messageText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=4)>  _
        Public Property messageType() As String
            Get
                Return Me.messageTypeField
            End Get
            Set
                Me.messageTypeField = value
                Me.RaisePropertyChanged("messageType")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Partial Public Class serviceMessage
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first four fields share names with serviceMessageDetail, but their element order
        ''' differs. Here they are contiguous at orders 0 to 3, whereas in the detail class
        ''' codeDetail splits them, so one class's XML cannot be read as the other.
        ''' </summary>
        Private serviceStatusField As String
        
        Private messageCodeField As String
        
        Private messageTextField As String
        
        Private messageTypeField As String
        
        ''' <summary>
        ''' sourceType and sourceCode appear only on the top-level message. The detail records carry
        ''' no source fields of their own.
        ''' </summary>
        Private sourceTypeField As String
        
        Private sourceCodeField As String
        
        ''' <summary>
        ''' serviceMessageDetail items make a three-level tree: serviceMessage, then
        ''' serviceMessageDetail, then codeDetail. Each level is a separate array that may be
        ''' Nothing independently of the others.
        ''' </summary>
        Private serviceMessageDetailField() As serviceMessageDetail
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property serviceStatus() As String
            Get
                Return Me.serviceStatusField
            End Get
            Set
                Me.serviceStatusField = value
                Me.RaisePropertyChanged("serviceStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=1)>  _
        Public Property messageCode() As String
            Get
                Return Me.messageCodeField
            End Get
            Set
                Me.messageCodeField = value
                Me.RaisePropertyChanged("messageCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=2)>  _
        Public Property messageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                Me.RaisePropertyChanged("messageText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=3)>  _
        Public Property messageType() As String
            Get
                Return Me.messageTypeField
            End Get
            Set
                Me.messageTypeField = value
                Me.RaisePropertyChanged("messageType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=4)>  _
        Public Property sourceType() As String
            Get
                Return Me.sourceTypeField
            End Get
            Set
                Me.sourceTypeField = value
                Me.RaisePropertyChanged("sourceType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=5)>  _
        Public Property sourceCode() As String
            Get
                Return Me.sourceCodeField
            End Get
            Set
                Me.sourceCodeField = value
                Me.RaisePropertyChanged("sourceCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The array comes last (Order 6), so every detail element follows the six string elements
        ''' of the top-level message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("serviceMessageDetail", Order:=6)>  _
        Public Property serviceMessageDetail() As serviceMessageDetail()
            Get
                Return Me.serviceMessageDetailField
            End Get
            Set
                ' Stores the caller's array reference and then raises the event. As elsewhere,
                ' reassigning the same array still notifies observers.
                Me.serviceMessageDetailField = value
                Me.RaisePropertyChanged("serviceMessageDetail")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class with an identical signature. Each class notifies only
        ''' its own observers, and nested objects do not forward their events to the parent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on every call and passes Me as the sender, so one
        ''' handler attached to several messages can tell which one changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
