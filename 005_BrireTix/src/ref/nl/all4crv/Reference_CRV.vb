Imports System
Imports System.ServiceModel
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ref.nl.all4crv
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to the anonymous content of a root element, not to a
    ''' named schema type. No type name is written for it on the wire. The context always comes
    ''' before the request body because of the Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Public Class modifyAnimalManagementRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the context element. It starts as Nothing, and while it stays Nothing
        ''' the serializer writes no contextMessage element at all.
        ''' </summary>
        Private contextMessageField As contextMessage
        
        ''' <summary>
        ''' Backing store for the request body, which is written as the requestMessage element right
        ''' after the context.
        ''' </summary>
        Private requestMessageField As modifyAnimalManagementRequestType
        
        ''' <summary>
        ''' The element name comes from the property name. With no Namespace given here, the element
        ''' takes the namespace of the enclosing type. Once Order is set on one member,
        ''' XmlSerializer requires it on every serialized element member of the class, so any
        ''' property added here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage
            Get
                Return Me.contextMessageField
            End Get
            Set
                ' The field is stored before the event fires. A handler that reads the property
                ' already sees the new value, and a handler that throws leaves that value in
                ' place.
                Me.contextMessageField = value
                ' No equality check comes first, so assigning the same object twice raises the
                ' event twice. The string must match the property name exactly, or listeners are
                ' told about a member that does not exist.
                Me.RaisePropertyChanged("contextMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element after contextMessage. Swapping the two Order values would
        ''' swap their positions in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As modifyAnimalManagementRequestType
            Get
                Return Me.requestMessageField
            End Get
            Set
                Me.requestMessageField = value
                Me.RaisePropertyChanged("requestMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Both property setters route through this method. It is Protected, so a derived class can
        ''' raise notifications for its own members in the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Taking a local copy means that a handler removed on another thread between the test
            ' and the call cannot turn the delegate into Nothing under the invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not applies to the whole Is test, so the call runs only when at least one handler is
            ' subscribed. With none, setting a property is just a field assignment.
            If (Not (propertyChanged) Is Nothing) Then
                ' All subscribed handlers run synchronously on the caller's thread, in
                ' subscription order, before the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Shared call context. Most elements here take a namespace different from the type's own, set
    ''' one by one on each property. The participantId and animalId members keep the type namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Public Class contextMessage
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each String field starts as Nothing, and a Nothing string is left out of the XML rather
        ''' than written as an element.
        ''' </summary>
        Private sessionIdField As String
        
        Private processIdField As String
        
        Private instanceIdField As String
        
        Private usernameField As String
        
        Private userTypeField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Four members share the participantId type. The serializer tells them apart only by
        ''' element name (organisation, provider, customer and keeper), which is taken from the
        ''' property names.
        ''' </summary>
        Private organisationField As participantId
        
        Private providerField As participantId
        
        Private customerField As participantId
        
        Private keeperField As participantId
        
        ''' <summary>
        ''' animal is the only animalId member. It sits at Order 10, last of the members that keep
        ''' the type namespace.
        ''' </summary>
        Private animalField As animalId
        
        Private processCodeField As String
        
        Private messageSourceField As String
        
        Private languageCodeField As String
        
        Private timeZoneField As String
        
        ''' <summary>
        ''' This is an array rather than a list. Adding an entry means building a new array and
        ''' assigning it through the property, which also raises the change event.
        ''' </summary>
        Private contextMessageDetailField() As contextMessageDetail
        
        ''' <summary>
        ''' This element Namespace overrides the type namespace. Orders 0 to 5 and 11 to 14 use this
        ''' namespace, while orders 6 to 10 use the type namespace. If one of these is moved to the
        ''' wrong namespace, the element is written under a different qualified name than the one
        ''' these settings give.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property sessionId() As String
            Get
                Return Me.sessionIdField
            End Get
            Set
                Me.sessionIdField = value
                Me.RaisePropertyChanged("sessionId")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 1 to 5 continue the run of common-namespace strings directly after sessionId, in
        ''' the sequence written here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=1)>  _
        Public Property processId() As String
            Get
                Return Me.processIdField
            End Get
            Set
                Me.processIdField = value
                Me.RaisePropertyChanged("processId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=2)>  _
        Public Property instanceId() As String
            Get
                Return Me.instanceIdField
            End Get
            Set
                Me.instanceIdField = value
                Me.RaisePropertyChanged("instanceId")
            End Set
        End Property
        
        ''' <summary>
        ''' username, userType and password are plain strings. This class applies no format or
        ''' length check, so whatever is assigned is written as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=3)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
                Me.RaisePropertyChanged("username")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=4)>  _
        Public Property userType() As String
            Get
                Return Me.userTypeField
            End Get
            Set
                Me.userTypeField = value
                Me.RaisePropertyChanged("userType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=5)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property
        
        ''' <summary>
        ''' The five members from organisation to animal are complex types without IsNullable. When
        ''' they are Nothing, the element is simply left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property organisation() As participantId
            Get
                Return Me.organisationField
            End Get
            Set
                Me.organisationField = value
                Me.RaisePropertyChanged("organisation")
            End Set
        End Property
        
        ''' <summary>
        ''' provider follows organisation at Order 7. If the same participantId object is assigned
        ''' to both, its content is written once under each element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property provider() As participantId
            Get
                Return Me.providerField
            End Get
            Set
                Me.providerField = value
                Me.RaisePropertyChanged("provider")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property customer() As participantId
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
                Me.RaisePropertyChanged("customer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
        ''' animal uses a different type from the four participant members but the same type
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property animal() As animalId
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 switches back to the common namespace. Because the namespace is chosen per
        ''' element and not by position, the written XML moves to the type namespace at the seventh
        ''' element and back to the common namespace at the twelfth.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=11)>  _
        Public Property processCode() As String
            Get
                Return Me.processCodeField
            End Get
            Set
                Me.processCodeField = value
                Me.RaisePropertyChanged("processCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=12)>  _
        Public Property messageSource() As String
            Get
                Return Me.messageSourceField
            End Get
            Set
                Me.messageSourceField = value
                Me.RaisePropertyChanged("messageSource")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=13)>  _
        Public Property languageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
                Me.RaisePropertyChanged("languageCode")
            End Set
        End Property
        
        ''' <summary>
        ''' timeZone at Order 14 is the last single-valued element; only the repeated
        ''' contextMessageDetail entries can follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=14)>  _
        Public Property timeZone() As String
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
                Me.RaisePropertyChanged("timeZone")
            End Set
        End Property
        
        ''' <summary>
        ''' Used with XmlElement and no XmlArray, the array has no wrapper. Each entry becomes its
        ''' own contextMessageDetail element directly inside contextMessage, after timeZone. Both a
        ''' Nothing array and an empty array write nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("contextMessageDetail", Order:=15)>  _
        Public Property contextMessageDetail() As contextMessageDetail()
            Get
                ' The getter hands out the stored array itself. Changing an entry in place
                ' therefore alters what is serialized without going through the setter and without
                ' raising PropertyChanged.
                Return Me.contextMessageDetailField
            End Get
            Set
                ' Only replacing the whole array raises the event. For example, assigning a
                ' three-entry array and then writing a new value into its second slot raises one
                ' notification, not two.
                Me.contextMessageDetailField = value
                Me.RaisePropertyChanged("contextMessageDetail")
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same hidden PropertyChangedEvent backing field as the request class, and
        ''' each instance keeps its own subscriber list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The delegate is copied to a local before the null test, for the same reason as in the
        ''' other message classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Every setter in this class passes through here, so one subscription sees changes
                ' to all sixteen properties. It does not see changes made inside the nested
                ' participant, animal or detail objects they hold.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
