' Defines data classes that XmlSerializer maps to and from request and response messages, and that
' listeners can watch through INotifyPropertyChanged. Every public property keeps its value in a
' private field and then calls its class's RaisePropertyChanged. Both code and deserialization go
' through the setters, so each assignment fires PropertyChanged. Each response class inherits its
' request class, so a response carries the request fields first and then a result array and a
' verwerkingsresultaat. XmlInclude on each request class lets a serializer built for the base read
' and write the derived response. Order values fix the sequence of child elements.
Namespace ref.nl.minlnv.infoverstrekking.v3

    ''' <summary>
    ''' ontvangstAdresType holds five string elements written in Order 0 to 4; a property left as
    ''' Nothing writes no element, because none of them is marked nullable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Public Class ontvangstAdresType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The backing fields keep values exactly as assigned: nothing here trims, checks length or
        ''' checks format, so any string is stored and serialized as given.
        ''' </summary>
        Private relatienummerField As String

        Private adresOmschrijvingField As String

        Private postCodeField As String

        Private woonplaatsField As String

        Private adresTypeField As String

        ''' <summary>
        ''' Once one member of a type carries an Order, XmlSerializer requires every serialized
        ''' member of that type to carry one, so a property added here needs its own Order or
        ''' creating the serializer for this type fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property relatienummer() As String
            Get
                Return Me.relatienummerField
            End Get
            Set(value As String)
                ' The field is written before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.relatienummerField = value
                ' No comparison with the old value is made, so assigning the same string again
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("relatienummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property adresOmschrijving() As String
            Get
                Return Me.adresOmschrijvingField
            End Get
            Set(value As String)
                Me.adresOmschrijvingField = value
                Me.RaisePropertyChanged("adresOmschrijving")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property postCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
                Me.RaisePropertyChanged("postCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property woonplaats() As String
            Get
                Return Me.woonplaatsField
            End Get
            Set(value As String)
                Me.woonplaatsField = value
                Me.RaisePropertyChanged("woonplaats")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property adresType() As String
            Get
                Return Me.adresTypeField
            End Get
            Set(value As String)
                Me.adresTypeField = value
                Me.RaisePropertyChanged("adresType")
            End Set
        End Property

        ''' <summary>
        ''' Handlers get this instance as sender and the name string passed by the setter; those
        ''' strings must match the property names exactly, or a listener that filters on the name
        ''' misses the change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This method is Protected so the derived response classes can call it from their own
        ''' setters; they declare no raiser of their own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the event. Copying
            ' it to a local means that if another thread removes the last handler between the test
            ' and the call, the call cannot hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' XmlInclude registers raadpOntvangstAdressenResponseType, so when a response instance is
    ''' serialized through a serializer for this base type, it is written with an xsi:type attribute
    ''' and read back as the subtype.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpOntvangstAdressenResponseType))>  _
    Public Class raadpOntvangstAdressenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' requestID lives in the base class, so a response object holds the same field and writes
        ''' it as its first element.
        ''' </summary>
        Private requestIDField As String

        Private selRelatienummerHouderField As String

        ''' <summary>
        ''' Order restarts at 0 in the derived response because XmlSerializer writes base-class
        ''' members before derived ones. A response is therefore written as requestID,
        ''' selRelatienummerHouder, every ontvangstAdres, then verwerkingsresultaat.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(value As String)
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set(value As String)
                Me.selRelatienummerHouderField = value
                Me.RaisePropertyChanged("selRelatienummerHouder")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This raiser also serves raadpOntvangstAdressenResponseType, whose setters call it with
        ''' their own property names, so the sender is the response object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The response adds no INotifyPropertyChanged of its own: a handler attached to the inherited
    ''' event hears changes to the two request fields and to ontvangstAdres and verwerkingsresultaat
    ''' alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Public Class raadpOntvangstAdressenResponseType
        Inherits raadpOntvangstAdressenRequestType

        ''' <summary>
        ''' The serializer fills this as a fresh array from the repeated elements. An unset array
        ''' writes no ontvangstAdres elements, so callers reading a response should be ready for
        ''' Nothing before looping.
        ''' </summary>
        Private ontvangstAdresField() As ontvangstAdresType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        ''' <summary>
        ''' Because the element name is given on XmlElement and no XmlArray wrapper is used, each
        ''' entry becomes its own sibling ontvangstAdres element directly inside the response; an
        ''' array of three entries writes three such elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ontvangstAdres", Order:=0)>  _
        Public Property ontvangstAdres() As ontvangstAdresType()
            Get
                Return Me.ontvangstAdresField
            End Get
            Set(value As ontvangstAdresType())
                ' Only replacing the whole array raises this event. Setting
                ' ontvangstAdres(0).postCode raises PropertyChanged on that ontvangstAdresType
                ' instance, not on the response.
                Me.ontvangstAdresField = value
                Me.RaisePropertyChanged("ontvangstAdres")
            End Set
        End Property

        ''' <summary>
        ''' With Order 1 this element comes after all ontvangstAdres elements, both when written and
        ''' when expected on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' nietgeldigvoorType wraps one optional Integer element. An Integer cannot be Nothing, so
    ''' whether the element appears is decided by codeDiersoortSpecified, not by the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Public Class nietgeldigvoorType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This field defaults to 0, and 0 is written only when codeDiersoortSpecified is True.
        ''' </summary>
        Private codeDiersoortField As Integer

        ''' <summary>
        ''' XmlSerializer pairs a member X with a Boolean named XSpecified. On write, codeDiersoort
        ''' is emitted only when this flag is True. On read, the serializer sets the flag to True
        ''' when the element is present.
        ''' </summary>
        Private codeDiersoortFieldSpecified As Boolean

        ''' <summary>
        ''' Setting codeDiersoort leaves codeDiersoortSpecified untouched. For example, after
        ''' codeDiersoort = 5 with the flag still False, no codeDiersoort element is written, so
        ''' callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codeDiersoort() As Integer
            Get
                Return Me.codeDiersoortField
            End Get
            Set(value As Integer)
                Me.codeDiersoortField = value
                Me.RaisePropertyChanged("codeDiersoort")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds the flag by its
        ''' name, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codeDiersoortSpecified() As Boolean
            Get
                Return Me.codeDiersoortFieldSpecified
            End Get
            Set(value As Boolean)
                ' Setting the flag raises its own notification, so assigning both the value and
                ' the flag produces two PropertyChanged events.
                Me.codeDiersoortFieldSpecified = value
                Me.RaisePropertyChanged("codeDiersoortSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' raadpInfoProdType holds five string elements in Order 0 to 4, followed by zero or more
    ''' nietgeldigvoor entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Public Class raadpInfoProdType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The code strings are kept as plain text; nothing in this class parses them or checks
        ''' them against a list.
        ''' </summary>
        Private codeProductField As String

        Private productOmschrijvingField As String

        Private codeMediumField As String

        Private codeWijzeVerzendingField As String

        Private voorgeschrevenFrequentieField As String

        Private nietgeldigvoorField() As nietgeldigvoorType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codeProduct() As String
            Get
                Return Me.codeProductField
            End Get
            Set(value As String)
                Me.codeProductField = value
                Me.RaisePropertyChanged("codeProduct")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property productOmschrijving() As String
            Get
                Return Me.productOmschrijvingField
            End Get
            Set(value As String)
                Me.productOmschrijvingField = value
                Me.RaisePropertyChanged("productOmschrijving")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property codeMedium() As String
            Get
                Return Me.codeMediumField
            End Get
            Set(value As String)
                Me.codeMediumField = value
                Me.RaisePropertyChanged("codeMedium")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property codeWijzeVerzending() As String
            Get
                Return Me.codeWijzeVerzendingField
            End Get
            Set(value As String)
                Me.codeWijzeVerzendingField = value
                Me.RaisePropertyChanged("codeWijzeVerzending")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property voorgeschrevenFrequentie() As String
            Get
                Return Me.voorgeschrevenFrequentieField
            End Get
            Set(value As String)
                Me.voorgeschrevenFrequentieField = value
                Me.RaisePropertyChanged("voorgeschrevenFrequentie")
            End Set
        End Property

        ''' <summary>
        ''' With Order 5, the repeated nietgeldigvoor elements follow voorgeschrevenFrequentie with
        ''' no wrapper element; a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("nietgeldigvoor", Order:=5)>  _
        Public Property nietgeldigvoor() As nietgeldigvoorType()
            Get
                Return Me.nietgeldigvoorField
            End Get
            Set(value As nietgeldigvoorType())
                ' Replacing the array raises the event, but editing an entry in place raises it
                ' only on that nietgeldigvoorType instance.
                Me.nietgeldigvoorField = value
                Me.RaisePropertyChanged("nietgeldigvoor")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' geldigVoorType has the same shape as nietgeldigvoorType and uses the same XML namespace, but
    ''' it is a separate class, so an instance of one cannot be placed in an array of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Public Class geldigVoorType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codeDiersoortField As Integer

        ''' <summary>
        ''' As with nietgeldigvoorType, this flag alone decides whether codeDiersoort is written;
        ''' its default of False suppresses the element.
        ''' </summary>
        Private codeDiersoortFieldSpecified As Boolean

        ''' <summary>
        ''' A caller who sets this value must also set codeDiersoortSpecified to True, or the value
        ''' is silently dropped from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codeDiersoort() As Integer
            Get
                Return Me.codeDiersoortField
            End Get
            Set(value As Integer)
                Me.codeDiersoortField = value
                Me.RaisePropertyChanged("codeDiersoort")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codeDiersoortSpecified() As Boolean
            Get
                Return Me.codeDiersoortFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codeDiersoortFieldSpecified = value
                Me.RaisePropertyChanged("codeDiersoortSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' XmlInclude registers raadpInfoProdResponseType, so the response can be serialized and
    ''' deserialized through a serializer declared for this request type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpInfoProdResponseType))>  _
    Public Class raadpInfoProdRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private requestIDField As String

        Private relatienummerHouderField As String

        ''' <summary>
        ''' Each array entry becomes one geldigVoor element after relatienummerHouder. An entry
        ''' whose codeDiersoortSpecified is False is still written, as an empty geldigVoor element
        ''' with no children.
        ''' </summary>
        Private geldigVoorField() As geldigVoorType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(value As String)
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set(value As String)
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property

        ''' <summary>
        ''' Supplying the element name on XmlElement writes the entries as bare repeated geldigVoor
        ''' elements rather than inside a wrapping list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("geldigVoor", Order:=2)>  _
        Public Property geldigVoor() As geldigVoorType()
            Get
                Return Me.geldigVoorField
            End Get
            Set(value As geldigVoorType())
                Me.geldigVoorField = value
                Me.RaisePropertyChanged("geldigVoor")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' raadpInfoProdResponseType inherits this raiser, so events for raadpInfoProd and
        ''' verwerkingsresultaat arrive through this same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The response keeps the three request fields, so its elements are written as requestID,
    ''' relatienummerHouder, every geldigVoor, every raadpInfoProd, then verwerkingsresultaat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Public Class raadpInfoProdResponseType
        Inherits raadpInfoProdRequestType

        ''' <summary>
        ''' An unset array writes no raadpInfoProd elements, so callers should be ready for Nothing
        ''' before looping over the results.
        ''' </summary>
        Private raadpInfoProdField() As raadpInfoProdType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        ''' <summary>
        ''' Order 0 here is relative to this derived class; the base-class elements are still
        ''' written first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadpInfoProd", Order:=0)>  _
        Public Property raadpInfoProd() As raadpInfoProdType()
            Get
                Return Me.raadpInfoProdField
            End Get
            Set(value As raadpInfoProdType())
                Me.raadpInfoProdField = value
                Me.RaisePropertyChanged("raadpInfoProd")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places verwerkingsresultaat after all raadpInfoProd entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' opmerkingenType holds three optional string elements in the same XML namespace as the
    ''' geldigVoor and nietgeldigvoor types; as elsewhere, a Nothing property writes no element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Public Class opmerkingenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private soortOpmerkingField As String

        Private codeOpmerkingField As String

        Private tekstOpmerkingField As String

        ''' <summary>
        ''' Elements are written and expected in Order 0, 1, 2: soortOpmerking, codeOpmerking,
        ''' tekstOpmerking.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property soortOpmerking() As String
            Get
                Return Me.soortOpmerkingField
            End Get
            Set(value As String)
                Me.soortOpmerkingField = value
                Me.RaisePropertyChanged("soortOpmerking")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property codeOpmerking() As String
            Get
                Return Me.codeOpmerkingField
            End Get
            Set(value As String)
                Me.codeOpmerkingField = value
                Me.RaisePropertyChanged("codeOpmerking")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property tekstOpmerking() As String
            Get
                Return Me.tekstOpmerkingField
            End Get
            Set(value As String)
                ' The text is stored as given; when it is serialized, the serializer escapes XML
                ' special characters.
                Me.tekstOpmerkingField = value
                Me.RaisePropertyChanged("tekstOpmerking")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is the same copy-then-invoke pattern as the other classes, so a handler removed on
        ''' another thread between the Nothing test and the call does no harm.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
