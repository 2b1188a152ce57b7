' Defines classes that XmlSerializer maps to and from XML elements of one shared type namespace,
' each class standing for one XML type. The classes nest the way the XML does: leveranciersType
' holds a leverancierType and repeated productInformatieType blocks, while wachttijd holds a
' doelDier, which in turn holds a diersoort and a doseringen. Each class keeps its data in private
' backing fields behind properties. Attributes on those properties fix each member's element or
' attribute name, its placement and its position in the sequence. Every setter stores the value
' and then raises PropertyChanged with the property name, and no class validates or converts what
' it is given, so integer-typed data stays as strings.
Option Strict On
Imports System.ComponentModel
Imports RestSharp
Imports System.Xml.Serialization

Namespace ref.nl.fidin.vetmessageV6

    ''' <summary>
    ''' Two-field XML type whose values are carried as plain text, with code always written before
    ''' description because of the Order values below.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class kanalisatieType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codeField As String

        Private descriptionField As String

        ''' <summary>
        ''' Order numbers must be unique within the class. Once any member of a class uses Order,
        ''' XmlSerializer requires it on every serialized element member of that class, so adding a
        ''' property without an Order makes serializer construction fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                ' Raised after the field is written, so a handler that reads code already sees the
                ' new value. It fires on every assignment, including one that stores an unchanged
                ' value, and also while XmlSerializer fills the object during deserialization.
                Me.RaisePropertyChanged("code")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property

        ''' <summary>
        ''' Declared in each class rather than inherited, so every instance keeps its own subscriber
        ''' list; RaiseEvent with no subscribers does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a subclass can signal changes under its own property names. The name passed
        ''' is handed to listeners unchecked, so it must match the property's spelling exactly for
        ''' data binding to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Groups repeated product elements, a single prijs element and a wrapped staffels list,
    ''' serialized in that order.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class productInformatieType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private productField As productType()

        Private prijsField As prijs

        Private staffelsField As staffelType()

        ''' <summary>
        ''' An array marked with XmlElement maps to repeated sibling &lt;product&gt; elements with
        ''' no wrapper. On reading, the serializer builds the array from each product element, and a
        ''' null array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("product", Order:=0)> _
        Public Property product() As productType()
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
                ' Only replacing the whole array raises the event; changing an entry of the
                ' existing array in place does not notify listeners.
                Me.RaisePropertyChanged("product")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property prijs() As prijs
            Get
                Return Me.prijsField
            End Get
            Set
                Me.prijsField = value
                Me.RaisePropertyChanged("prijs")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray together with XmlArrayItem gives a wrapper element &lt;staffels&gt; holding one
        ''' &lt;staffel&gt; per entry. A null array omits the wrapper, an empty array writes an
        ''' empty wrapper, and IsNullable False keeps null entries from being written as nil
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("staffel", IsNullable:=False)> _
        Public Property staffels() As staffelType()
            Get
                Return Me.staffelsField
            End Get
            Set
                Me.staffelsField = value
                Me.RaisePropertyChanged("staffels")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Four text fields written in the order id, adres, bedrijfsnaam, plaats. leverancierInfoType
    ''' below has the same shape but is a separate XML type, so a change to one does not carry over
    ''' to the other.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class leverancierType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        Private adresField As String

        Private bedrijfsnaamField As String

        Private plaatsField As String

        ''' <summary>
        ''' DataType integer names the schema type while the .NET type stays String, so a long digit
        ''' string passes through unchanged. Nothing in this class checks that the text is actually
        ''' numeric.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property adres() As String
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
                Me.RaisePropertyChanged("adres")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property bedrijfsnaam() As String
            Get
                Return Me.bedrijfsnaamField
            End Get
            Set
                Me.bedrijfsnaamField = value
                Me.RaisePropertyChanged("bedrijfsnaam")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property plaats() As String
            Get
                Return Me.plaatsField
            End Get
            Set
                Me.plaatsField = value
                Me.RaisePropertyChanged("plaats")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs one leverancier element with any number of productinformatie elements; the single
    ''' element comes first because of Order 0.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class leveranciersType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private leverancierField As leverancierType

        Private productinformatieField As productInformatieType()

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property leverancier() As leverancierType
            Get
                Return Me.leverancierField
            End Get
            Set
                Me.leverancierField = value
                Me.RaisePropertyChanged("leverancier")
            End Set
        End Property

        ''' <summary>
        ''' The explicit element name keeps the lower-case productinformatie tag even though the
        ''' item class is productInformatieType. Items appear as unwrapped repeated elements
        ''' directly after leverancier.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("productinformatie", Order:=1)> _
        Public Property productinformatie() As productInformatieType()
            Get
                Return Me.productinformatieField
            End Get
            Set
                Me.productinformatieField = value
                Me.RaisePropertyChanged("productinformatie")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same four members, data types and order as leverancierType, but mapped as its own XML type;
    ''' if both must change, they have to be kept in step by hand.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class leverancierInfoType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        Private adresField As String

        Private bedrijfsnaamField As String

        Private plaatsField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property adres() As String
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
                Me.RaisePropertyChanged("adres")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property bedrijfsnaam() As String
            Get
                Return Me.bedrijfsnaamField
            End Get
            Set
                Me.bedrijfsnaamField = value
                Me.RaisePropertyChanged("bedrijfsnaam")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property plaats() As String
            Get
                Return Me.plaatsField
            End Get
            Set
                Me.plaatsField = value
                Me.RaisePropertyChanged("plaats")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a name child element plus an integer-typed id that sits as an XML attribute on the
    ''' element itself rather than as a child.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class wachttijdSoort
        Implements System.ComponentModel.INotifyPropertyChanged

        Private nameField As String

        Private idField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        ''' <summary>
        ''' Attribute members carry no Order because XML attributes are unordered; id goes on the
        ''' start tag, as in id="3", and is kept as the string "3".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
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

    ''' <summary>
    ''' Combines a doeldier element, a WachttijdSoort element and the two text values dagen and
    ''' complex, serialized in that order.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class wachttijd
        Implements System.ComponentModel.INotifyPropertyChanged

        Private doeldierField As doelDier

        Private wachttijdSoortField As wachttijdSoort

        ''' <summary>
        ''' Kept as text, so values pass through exactly as received; any arithmetic on it needs
        ''' parsing by the caller.
        ''' </summary>
        Private dagenField As String

        Private complexField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property doeldier() As doelDier
            Get
                Return Me.doeldierField
            End Get
            Set
                Me.doeldierField = value
                Me.RaisePropertyChanged("doeldier")
            End Set
        End Property

        ''' <summary>
        ''' Without an explicit name, the property name becomes the element name, so the XML element
        ''' is &lt;WachttijdSoort&gt; with a capital W, not the lower-case type name. Renaming this
        ''' property changes the tag the XML must carry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property WachttijdSoort() As wachttijdSoort
            Get
                Return Me.wachttijdSoortField
            End Get
            Set
                Me.wachttijdSoortField = value
                ' The event name repeats the capitalised property name, which bindings need in
                ' order to match the property.
                Me.RaisePropertyChanged("WachttijdSoort")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property dagen() As String
            Get
                Return Me.dagenField
            End Get
            Set
                Me.dagenField = value
                Me.RaisePropertyChanged("dagen")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property complex() As String
            Get
                Return Me.complexField
            End Get
            Set
                Me.complexField = value
                Me.RaisePropertyChanged("complex")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Nests a diersoort element, a naam and a Doseringen block as ordered children, plus an
    ''' integer-typed id carried as an attribute of the doelDier element.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class doelDier
        Implements System.ComponentModel.INotifyPropertyChanged

        Private diersoortField As diersoort

        Private naamField As String

        Private doseringenField As doseringen

        Private idField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property diersoort() As diersoort
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
                Me.RaisePropertyChanged("diersoort")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property

        ''' <summary>
        ''' Here too the property name sets the element name, so the XML uses &lt;Doseringen&gt;
        ''' while the class is the lower-case doseringen.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Doseringen() As doseringen
            Get
                Return Me.doseringenField
            End Get
            Set
                Me.doseringenField = value
                Me.RaisePropertyChanged("Doseringen")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute, so it stays outside the Order sequence above and may appear
        ''' on the start tag regardless of the child order.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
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

    ''' <summary>
    ''' Mixed element: id is an attribute and the element's character content is held in Text, so
    ''' one diersoort element fills both members.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class diersoort
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        Private textField As String()

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' XmlText on a String array collects each text node of the element as one array entry.
        ''' Serialization writes the entries back as character data, so joining them gives the full
        ''' text, and a null array writes no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
                Me.RaisePropertyChanged("Text")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Mixed-content block: repeated DoseringWerkzamestof child elements plus loose text found
    ''' among them.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class doseringen
        Implements System.ComponentModel.INotifyPropertyChanged

        Private doseringWerkzamestofField As doseringWerkzamestof()

        Private textField As String()

        ''' <summary>
        ''' Child elements are read and written as unwrapped repeated siblings. The object keeps
        ''' these elements and the text in separate arrays, so their interleaving in the source XML
        ''' is not recorded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DoseringWerkzamestof", Order:=0)> _
        Public Property DoseringWerkzamestof() As doseringWerkzamestof()
            Get
                Return Me.doseringWerkzamestofField
            End Get
            Set
                Me.doseringWerkzamestofField = value
                Me.RaisePropertyChanged("DoseringWerkzamestof")
            End Set
        End Property

        ''' <summary>
        ''' Each text node found among the child elements becomes one entry, in reading order; a
        ''' null array writes no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
                Me.RaisePropertyChanged("Text")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notifier as in the other classes; each property passes its own name here after
        ''' storing the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
