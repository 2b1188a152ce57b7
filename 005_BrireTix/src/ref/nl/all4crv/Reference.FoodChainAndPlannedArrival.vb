' Describes the request and data messages of an animal web service as classes that XmlSerializer
' writes to and reads from XML. Two request types, one for listing planned arrivals over a period
' and one for fetching food chain information per animal, sit beside data types that nest.
' chainValue holds its chainRowValue rows, chainValueStatus and animalChainValue each wrap a
' chainValue, and animalSupplyPlannedDeparture gathers three dateReason records with a
' chainValueStatus. Every class keeps each value in a private field, and every setter stores the
' value and then raises PropertyChanged through the class's own RaisePropertyChanged. Properties
' can be set in any order before serializing, because element order comes from the Order
' attributes rather than from assignment order.
Option Strict On
Option Explicit On

Imports System

Namespace ref.nl.all4crv
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="periodRange", [Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Partial Public Class periodRange1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Dates are held as plain text with no parsing or range check, so whatever string is set
        ''' here is written into the beginDate element unchanged. An end before the begin is not
        ''' caught by this class.
        ''' </summary>
        Private beginDateField As String
        
        Private endDateField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property beginDate() As String
            Get
                Return Me.beginDateField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler reading beginDate
                ' inside the PropertyChanged callback already sees the new value. There is no
                ' equality test, so assigning the same string again still raises the event.
                Me.beginDateField = value
                ' The name passed must match the property name exactly, because listeners compare
                ' it against property names; a different spelling here would mean no listener
                ' matches it.
                Me.RaisePropertyChanged("beginDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that if another thread detaches the last
            ' handler between the Nothing test and the call, the local still holds the list read
            ' here, so the call does not hit a null reference.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the set completes without raising
            ' anything.
            If (Not (handler) Is Nothing) Then
                ' The sender is this instance, so a listener attached to several objects can tell
                ' which one changed.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class listPlannedArrivalRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' customer and source share the participantId type. The Order values 0 and 1 make customer
        ''' always precede source in the written XML, whatever order the properties were set in.
        ''' </summary>
        Private customerField As participantId
        
        Private sourceField As participantId
        
        ''' <summary>
        ''' The XML type of this field is named periodRange even though the class is periodRange1;
        ''' the TypeName on that class keeps the schema name while the VB name differs.
        ''' </summary>
        Private periodField As periodRange1
        
        ''' <summary>
        ''' Unlike the other three elements, supplyType is written in the animal namespace rather
        ''' than the request's own animalMessages namespace. Dropping its Namespace argument would
        ''' move the element into a different namespace in the XML.
        ''' </summary>
        Private supplyTypeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property customer() As participantId
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
                Me.RaisePropertyChanged("customer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property source() As participantId
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("source")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property period() As periodRange1
            Get
                Return Me.periodField
            End Get
            Set
                ' Replacing the period object raises "period" here, but changing beginDate or
                ' endDate on the existing object raises only that object's own event. A listener
                ' on the request therefore does not hear about edits made inside the period.
                Me.periodField = value
                Me.RaisePropertyChanged("period")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=3)>  _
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class animalChainValue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Left as Nothing, animal is omitted from the XML output, because the XmlElement attribute
        ''' here leaves IsNullable at its default of false.
        ''' </summary>
        Private animalField As animalId
        
        Private chainValueField As chainValue
        
        '''<remarks/>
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
        
        '''<remarks/>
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Partial Public Class chainValue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private chainTypeField As String
        
        Private chainVersionField As String
        
        ''' <summary>
        ''' Rows are kept as a plain array, so each item becomes its own repeated chainRowValue
        ''' element with no wrapping element around them. For example, two rows are written as
        ''' chainType, chainVersion, then chainRowValue twice, in that order. A Nothing or empty
        ''' array writes no row elements at all.
        ''' </summary>
        Private chainRowValueField() As chainRowValue
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property chainVersion() As String
            Get
                Return Me.chainVersionField
            End Get
            Set
                Me.chainVersionField = value
                Me.RaisePropertyChanged("chainVersion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("chainRowValue", Order:=2)>  _
        Public Property chainRowValue() As chainRowValue()
            Get
                Return Me.chainRowValueField
            End Get
            Set
                ' Only assigning a new array raises the event. Writing into an element of the
                ' current array, or editing a row object inside it, leaves this property's
                ' listeners unaware of the change.
                Me.chainRowValueField = value
                Me.RaisePropertyChanged("chainRowValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Partial Public Class chainRowValue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' rowCd and rowValue are both free text. This class does not tie a code to a type or check
        ''' that the value fits it, so any pairing set here is serialized as given.
        ''' </summary>
        Private rowCdField As String
        
        Private rowValueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=0)>  _
        Public Property rowCd() As String
            Get
                Return Me.rowCdField
            End Get
            Set
                Me.rowCdField = value
                Me.RaisePropertyChanged("rowCd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property rowValue() As String
            Get
                Return Me.rowValueField
            End Get
            Set
                Me.rowValueField = value
                Me.RaisePropertyChanged("rowValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class listFoodChainInformationRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Together with the animal array this forms one request: a single chain type applied to
        ''' every animal listed after it.
        ''' </summary>
        Private chainTypeField As String
        
        ''' <summary>
        ''' Each array item is serialized as its own animal element, in array order, directly after
        ''' chainType. When deserializing, the repeated animal elements are collected back into this
        ''' array.
        ''' </summary>
        Private animalField() As animalId
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("animal", Order:=1)>  _
        Public Property animal() As animalId()
            Get
                Return Me.animalField
            End Get
            Set
                ' The setter keeps the very array it is given, so the caller and this object share
                ' it. Later writes through the caller's reference change what gets serialized
                ' without raising this event.
                Me.animalField = value
                Me.RaisePropertyChanged("animal")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class chainValueStatus
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private chainValueField As chainValue
        
        ''' <summary>
        ''' The status is a free-text string kept beside the chain value rather than inside it, so
        ''' chainValue itself carries no status of its own.
        ''' </summary>
        Private chainStatusField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property chainValue() As chainValue
            Get
                Return Me.chainValueField
            End Get
            Set
                Me.chainValueField = value
                Me.RaisePropertyChanged("chainValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property chainStatus() As String
            Get
                Return Me.chainStatusField
            End Get
            Set
                Me.chainStatusField = value
                Me.RaisePropertyChanged("chainStatus")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalTypes/")>  _
    Partial Public Class dateReason
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The matching property is written [date] with brackets because Date is a VB keyword. The
        ''' brackets only escape the identifier, and the XML element is still written as date.
        ''' </summary>
        Private dateField As String
        
        ''' <summary>
        ''' date comes from the common namespace while reason comes from the animal namespace, so a
        ''' single dateReason element mixes child elements from two namespaces.
        ''' </summary>
        Private reasonField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property [date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
                ' The raised name is "date" without brackets, matching the property's actual name.
                Me.RaisePropertyChanged("date")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/animal/", Order:=1)>  _
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class animalSupplyPlannedDeparture
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a departure record. animalSupplyId identifies the supply, postpone, refusal and
        ''' departure each pair a date with a reason, and chainValueStatus carries the chain data
        ''' with its status. Any of these left as Nothing is omitted when serialized.
        ''' </summary>
        Private animalSupplyIdField As animalSupplyId
        
        ''' <summary>
        ''' postpone, refusal and departure are three independent dateReason slots. Nothing in this
        ''' class stops more than one being set at once, and each one that is set is written at its
        ''' Order position of 1, 2 or 3.
        ''' </summary>
        Private postponeField As dateReason
        
        Private refusalField As dateReason
        
        Private departureField As dateReason
        
        Private chainValueStatusField As chainValueStatus
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property animalSupplyId() As animalSupplyId
            Get
                Return Me.animalSupplyIdField
            End Get
            Set
                Me.animalSupplyIdField = value
                Me.RaisePropertyChanged("animalSupplyId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property postpone() As dateReason
            Get
                Return Me.postponeField
            End Get
            Set
                Me.postponeField = value
                Me.RaisePropertyChanged("postpone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property refusal() As dateReason
            Get
                Return Me.refusalField
            End Get
            Set
                Me.refusalField = value
                Me.RaisePropertyChanged("refusal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property departure() As dateReason
            Get
                Return Me.departureField
            End Get
            Set
                Me.departureField = value
                Me.RaisePropertyChanged("departure")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property chainValueStatus() As chainValueStatus
            Get
                Return Me.chainValueStatusField
            End Get
            Set
                ' Setting Nothing still raises the event, so listeners see a cleared status the
                ' same way as a new one.
                Me.chainValueStatusField = value
                Me.RaisePropertyChanged("chainValueStatus")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Every class here repeats its own copy of this method and event rather than sharing a
            ' base class. A change to how notifications are raised therefore has to be made in
            ' each of them.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
