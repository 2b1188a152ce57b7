' Defines data classes that XmlSerializer maps to and from XML in one shared type namespace. The
' nested afzet classes read top down: afzetType holds one afzetLeverancierType, which holds an
' array of afzetProductType, each with an array of afzetInfoType rows whose values sit in XML
' attributes. productType, productEanVersionType, staffelType and prijs are flat records whose
' members map to child elements in a fixed Order. In every class, each property setter stores its
' value in a private field and then raises PropertyChanged with the property's name. Optional
' value-typed members pair with an XmlIgnore'd Specified flag that the serializer reads to decide
' whether to write the value, and sets when it reads one.
Option Strict On
Option Explicit On


Namespace ref.nl.fidin.vetmessageV6
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class afzetInfoType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' periode, quantity and importquantity are XML attributes on one afzetinfo element; a
        ''' String left as Nothing makes the serializer leave that attribute out instead of writing
        ''' an empty one.
        ''' </summary>
        Private periodeField As String
        
        ''' <summary>
        ''' quantity carries xsd:integer text but is held as a String, so callers must parse it
        ''' before doing arithmetic. For example, Long.Parse("250") gives 250, while empty text
        ''' throws a FormatException.
        ''' </summary>
        Private quantityField As String
        
        Private importquantityField As String
        
        ''' <summary>
        ''' This prijs is a Double, unlike the Decimal prijs values in staffelType and prijs. A
        ''' value such as 0.1 is therefore stored in binary floating point and may not be exact.
        ''' </summary>
        Private prijsField As Double
        
        ''' <summary>
        ''' This flag defaults to False, and while it is False the serializer omits the prijs
        ''' attribute even when prijsField holds a value. When reading, it becomes True only if the
        ''' attribute was present in the XML.
        ''' </summary>
        Private prijsFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property periode() As String
            Get
                ' Getters return the stored field directly, with no validation or default
                ' substitution.
                Return Me.periodeField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.periodeField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one, so listeners must tolerate repeated notifications. The string must match
                ' the property name exactly, or bindings watching that name will not refresh.
                Me.RaisePropertyChanged("periode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property importquantity() As String
            Get
                Return Me.importquantityField
            End Get
            Set
                ' importquantity follows the same rules as quantity: integer text held as a
                ' String, and written as an attribute only when not Nothing.
                Me.importquantityField = value
                Me.RaisePropertyChanged("importquantity")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property prijs() As Double
            Get
                Return Me.prijsField
            End Get
            Set
                ' Assigning prijs leaves prijsSpecified unchanged. A caller that wants the price
                ' written must also set prijsSpecified to True, or the value is dropped on output.
                Me.prijsField = value
                Me.RaisePropertyChanged("prijs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property prijsSpecified() As Boolean
            Get
                Return Me.prijsFieldSpecified
            End Get
            Set
                Me.prijsFieldSpecified = value
                ' The flag raises its own notification under the name prijsSpecified, separate
                ' from the one raised for prijs.
                Me.RaisePropertyChanged("prijsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing the interface event lets binding code subscribe to it through
        ''' INotifyPropertyChanged without knowing the concrete class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so derived classes can announce changes to their own properties
        ''' through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on
            ' the setter's thread, so an exception in a handler propagates out of the setter after
            ' the field has already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class afzetProductType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized as zero or more sibling afzetinfo elements directly inside the product
        ''' element, with no wrapper element. A Nothing array and an empty array both produce no
        ''' afzetinfo elements.
        ''' </summary>
        Private afzetinfoField() As afzetInfoType
        
        ''' <summary>
        ''' EANCode is a String attribute with no Specified flag, so it is written only when not
        ''' Nothing.
        ''' </summary>
        Private eANCodeField As String
        
        ''' <summary>
        ''' internalcode is a Long and cannot be Nothing, so whether it appears in the XML is
        ''' decided solely by internalcodeSpecified.
        ''' </summary>
        Private internalcodeField As Long
        
        ''' <summary>
        ''' While this flag is False, even a nonzero internalcode is left out. After reading, it
        ''' distinguishes a code of 0 from an absent attribute.
        ''' </summary>
        Private internalcodeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("afzetinfo", Order:=0)>  _
        Public Property afzetinfo() As afzetInfoType()
            Get
                ' Returns the stored array reference itself, so replacing an element in place
                ' raises no PropertyChanged; only assigning an array through the setter does.
                Return Me.afzetinfoField
            End Get
            Set
                Me.afzetinfoField = value
                Me.RaisePropertyChanged("afzetinfo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property EANCode() As String
            Get
                Return Me.eANCodeField
            End Get
            Set
                Me.eANCodeField = value
                Me.RaisePropertyChanged("EANCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalcode() As Long
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
                Me.RaisePropertyChanged("internalcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property internalcodeSpecified() As Boolean
            Get
                Return Me.internalcodeFieldSpecified
            End Get
            Set
                Me.internalcodeFieldSpecified = value
                Me.RaisePropertyChanged("internalcodeSpecified")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class afzetLeverancierType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds this afzetLeverancierType's products as repeated afzetProduct child elements, with
        ''' the same no-wrapper rule as afzetinfo: Nothing or an empty array writes none.
        ''' </summary>
        Private afzetProductField() As afzetProductType
        
        ''' <summary>
        ''' id and name are plain String attributes with no Specified flags; either one is simply
        ''' absent from the XML when it is Nothing.
        ''' </summary>
        Private idField As String
        
        Private nameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("afzetProduct", Order:=0)>  _
        Public Property afzetProduct() As afzetProductType()
            Get
                ' This array is the only link from an afzetLeverancierType to its afzetProductType
                ' rows. No product keeps a reference back to its parent.
                Return Me.afzetProductField
            End Get
            Set
                Me.afzetProductField = value
                Me.RaisePropertyChanged("afzetProduct")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class afzetType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A single afzetLeverancier child element, not an array, so one afzetType carries at most
        ''' one afzetLeverancierType. A Nothing value writes an afzetType with no child element.
        ''' </summary>
        Private afzetLeverancierField As afzetLeverancierType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property afzetLeverancier() As afzetLeverancierType
            Get
                Return Me.afzetLeverancierField
            End Get
            Set
                Me.afzetLeverancierField = value
                ' Replacing the child raises PropertyChanged here, but changes made inside the
                ' child are raised only on the child's own event. Listeners that want nested
                ' updates must subscribe at each level.
                Me.RaisePropertyChanged("afzetLeverancier")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class productEanVersionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All four members are child elements with Order 0 to 3, and the serializer writes them in
        ''' that sequence. Once any element member of a class uses Order, all of them must, or
        ''' building the serializer throws an InvalidOperationException; a new member therefore
        ''' needs an Order value too.
        ''' </summary>
        Private eANcodeField As String
        
        ''' <summary>
        ''' Unlike internalcode in productType and afzetProductType, this Long has no Specified
        ''' flag. The element is always written, with 0 if it was never assigned.
        ''' </summary>
        Private internalcodeField As Long
        
        ''' <summary>
        ''' versienummer and status are xsd:integer elements held as Strings. A Nothing value drops
        ''' the element entirely, while any non-Nothing text is written as it is.
        ''' </summary>
        Private versienummerField As String
        
        Private statusField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property EANcode() As String
            Get
                Return Me.eANcodeField
            End Get
            Set
                Me.eANcodeField = value
                Me.RaisePropertyChanged("EANcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property internalcode() As Long
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
                Me.RaisePropertyChanged("internalcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
                Me.RaisePropertyChanged("versienummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class staffelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' aantal is integer text held as a String, so comparing staffelType rows by aantal needs
        ''' parsing first. For example, "10" sorts before "9" as text but after it as a number.
        ''' </summary>
        Private aantalField As String
        
        ''' <summary>
        ''' bestelcode is an ordinary String element, omitted when it is Nothing.
        ''' </summary>
        Private bestelcodeField As String
        
        ''' <summary>
        ''' prijs is a Decimal with no Specified flag, so it is always written, as 0 when unset.
        ''' Decimal keeps a value such as 12.95 exact, unlike the Double in afzetInfoType.
        ''' </summary>
        Private prijsField As Decimal
        
        ''' <summary>
        ''' ingangsdatum has no Specified flag either, so an unassigned Date is written as
        ''' DateTime.MinValue instead of being left out. With no DataType given, it maps to
        ''' xsd:dateTime, so both the date and the time parts are written.
        ''' </summary>
        Private ingangsdatumField As Date
        
        ''' <summary>
        ''' This id is integer text in a String, whereas prijs.id is a Long with a flag, so the two
        ''' cannot be compared without parsing.
        ''' </summary>
        Private idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
        Public Property aantal() As String
            Get
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
                Me.RaisePropertyChanged("aantal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property bestelcode() As String
            Get
                Return Me.bestelcodeField
            End Get
            Set
                Me.bestelcodeField = value
                Me.RaisePropertyChanged("bestelcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property prijs() As Decimal
            Get
                Return Me.prijsField
            End Get
            Set
                Me.prijsField = value
                Me.RaisePropertyChanged("prijs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ingangsdatum() As Date
            Get
                Return Me.ingangsdatumField
            End Get
            Set
                Me.ingangsdatumField = value
                Me.RaisePropertyChanged("ingangsdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class prijs
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' internalcodeproduct maps to the element internal-code-product because a hyphen cannot
        ''' appear in a VB identifier. The XML name and the property name therefore differ, and
        ''' PropertyChanged reports the property name.
        ''' </summary>
        Private internalcodeproductField As String
        
        Private bestelcodeField As String
        
        ''' <summary>
        ''' prijs1 is written as the element prijs, but listeners receive "prijs1" as the changed
        ''' property name.
        ''' </summary>
        Private prijs1Field As Decimal
        
        ''' <summary>
        ''' Each of the four optional value members (prijs1, ingangsdatum, id, einddatum) pairs with
        ''' a Specified flag. Setting only prijs1 = 9.5 and prijs1Specified = True writes the prijs
        ''' element, the String elements that are not Nothing, and nothing for the dates or the id.
        ''' </summary>
        Private prijs1FieldSpecified As Boolean
        
        ''' <summary>
        ''' idleverancier maps to the element id-leverancier and carries integer text in a String,
        ''' handled like internal-code-product.
        ''' </summary>
        Private idleverancierField As String
        
        Private ingangsdatumField As Date
        
        ''' <summary>
        ''' Readers should check ingangsdatumSpecified before using ingangsdatum, because an absent
        ''' element leaves the date at DateTime.MinValue.
        ''' </summary>
        Private ingangsdatumFieldSpecified As Boolean
        
        Private idField As Long
        
        ''' <summary>
        ''' A False idSpecified hides id from the output even when id is nonzero. On read, it tells
        ''' an id of 0 apart from a missing element.
        ''' </summary>
        Private idFieldSpecified As Boolean
        
        Private einddatumField As Date
        
        ''' <summary>
        ''' einddatum is written only when this flag is True. If the XML has no end-date element,
        ''' einddatum stays at DateTime.MinValue, so the flag, not the date value, shows whether an
        ''' end date exists.
        ''' </summary>
        Private einddatumFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internal-code-product", DataType:="integer", Order:=0)>  _
        Public Property internalcodeproduct() As String
            Get
                Return Me.internalcodeproductField
            End Get
            Set
                Me.internalcodeproductField = value
                Me.RaisePropertyChanged("internalcodeproduct")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property bestelcode() As String
            Get
                Return Me.bestelcodeField
            End Get
            Set
                Me.bestelcodeField = value
                Me.RaisePropertyChanged("bestelcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("prijs", Order:=2)>  _
        Public Property prijs1() As Decimal
            Get
                Return Me.prijs1Field
            End Get
            Set
                Me.prijs1Field = value
                Me.RaisePropertyChanged("prijs1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property prijs1Specified() As Boolean
            Get
                Return Me.prijs1FieldSpecified
            End Get
            Set
                ' Assigning prijs1 does not set this flag. Both must be set for the prijs element
                ' to be written.
                Me.prijs1FieldSpecified = value
                Me.RaisePropertyChanged("prijs1Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("id-leverancier", DataType:="integer", Order:=3)>  _
        Public Property idleverancier() As String
            Get
                Return Me.idleverancierField
            End Get
            Set
                Me.idleverancierField = value
                Me.RaisePropertyChanged("idleverancier")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ingangsdatum() As Date
            Get
                Return Me.ingangsdatumField
            End Get
            Set
                Me.ingangsdatumField = value
                Me.RaisePropertyChanged("ingangsdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ingangsdatumSpecified() As Boolean
            Get
                Return Me.ingangsdatumFieldSpecified
            End Get
            Set
                Me.ingangsdatumFieldSpecified = value
                Me.RaisePropertyChanged("ingangsdatumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property einddatum() As Date
            Get
                Return Me.einddatumField
            End Get
            Set
                Me.einddatumField = value
                Me.RaisePropertyChanged("einddatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property einddatumSpecified() As Boolean
            Get
                Return Me.einddatumFieldSpecified
            End Get
            Set
                Me.einddatumFieldSpecified = value
                Me.RaisePropertyChanged("einddatumSpecified")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class productType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' productType has twelve element members with Order 0 to 11, written in that sequence.
        ''' Here versienummer is a plain String with no integer DataType, unlike in
        ''' productEanVersionType, so any text is accepted.
        ''' </summary>
        Private versienummerField As String
        
        Private verpakkingField As String
        
        Private productnaamField As String
        
        Private merknaamField As String
        
        ''' <summary>
        ''' notes and the other String members are omitted from the output when they are Nothing,
        ''' since none of them is marked nullable.
        ''' </summary>
        Private notesField As String
        
        Private ingangsdatumField As Date
        
        ''' <summary>
        ''' ingangsdatum is optional here through this flag, whereas staffelType.ingangsdatum is
        ''' always written.
        ''' </summary>
        Private ingangsdatumFieldSpecified As Boolean
        
        ''' <summary>
        ''' masterEANCode and EANcode are separate elements (Order 6 and 7), and nothing in this
        ''' class checks one against the other.
        ''' </summary>
        Private masterEANCodeField As String
        
        Private eANcodeField As String
        
        ''' <summary>
        ''' kanalisatie holds a kanalisatieType object, serialized as a nested child element;
        ''' Nothing leaves that element out.
        ''' </summary>
        Private kanalisatieField As kanalisatieType
        
        Private registratienummerField As String
        
        Private bestelcodeField As String
        
        Private internalcodeField As Long
        
        ''' <summary>
        ''' While this flag is False, internalcode is not written, even if it holds a value.
        ''' </summary>
        Private internalcodeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
                Me.RaisePropertyChanged("versienummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verpakking() As String
            Get
                Return Me.verpakkingField
            End Get
            Set
                Me.verpakkingField = value
                Me.RaisePropertyChanged("verpakking")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property productnaam() As String
            Get
                Return Me.productnaamField
            End Get
            Set
                Me.productnaamField = value
                Me.RaisePropertyChanged("productnaam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property merknaam() As String
            Get
                Return Me.merknaamField
            End Get
            Set
                Me.merknaamField = value
                Me.RaisePropertyChanged("merknaam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("notes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ingangsdatum() As Date
            Get
                Return Me.ingangsdatumField
            End Get
            Set
                Me.ingangsdatumField = value
                Me.RaisePropertyChanged("ingangsdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ingangsdatumSpecified() As Boolean
            Get
                Return Me.ingangsdatumFieldSpecified
            End Get
            Set
                Me.ingangsdatumFieldSpecified = value
                Me.RaisePropertyChanged("ingangsdatumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property masterEANCode() As String
            Get
                Return Me.masterEANCodeField
            End Get
            Set
                Me.masterEANCodeField = value
                Me.RaisePropertyChanged("masterEANCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property EANcode() As String
            Get
                Return Me.eANcodeField
            End Get
            Set
                Me.eANcodeField = value
                Me.RaisePropertyChanged("EANcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property kanalisatie() As kanalisatieType
            Get
                ' Returns the same kanalisatieType instance, so edits made through it do not raise
                ' PropertyChanged on this productType.
                Return Me.kanalisatieField
            End Get
            Set
                Me.kanalisatieField = value
                Me.RaisePropertyChanged("kanalisatie")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property registratienummer() As String
            Get
                Return Me.registratienummerField
            End Get
            Set
                Me.registratienummerField = value
                Me.RaisePropertyChanged("registratienummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property bestelcode() As String
            Get
                Return Me.bestelcodeField
            End Get
            Set
                Me.bestelcodeField = value
                ' bestelcode appears in productType, staffelType and prijs as a String element; no
                ' code here links those values together.
                Me.RaisePropertyChanged("bestelcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property internalcode() As Long
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
                Me.RaisePropertyChanged("internalcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property internalcodeSpecified() As Boolean
            Get
                Return Me.internalcodeFieldSpecified
            End Get
            Set
                Me.internalcodeFieldSpecified = value
                Me.RaisePropertyChanged("internalcodeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event, so a listener must subscribe
        ''' separately to every instance it watches, including nested ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Listeners receive the name as a literal string, which must be kept in step if a
            ' property is renamed, or notifications silently stop matching.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
