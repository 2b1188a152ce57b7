' Defines the XML data shapes that XmlSerializer reads and writes in the types namespace named on
' each class. repertoriumType holds arrays of farmaceutischeVorm, werkzameStof, onderdeel,
' indicatie and wachttijd. indicatie nests an array of doelDier. doseringWerkzamestof wraps one
' werkzameStof with its dosing figures, and that werkzameStof refers to a doseringsVorm. Each
' class keeps its data in private backing fields and exposes them through properties whose
' attributes fix element order, element-or-attribute placement and defaults. Every setter raises
' PropertyChanged after storing. No class checks its values or resolves id, koppelid or parentid
' references to other objects.
Namespace ref.nl.fidin.vetmessageV6

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor, which this class has implicitly
    ''' because it declares none. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class doseringWerkzamestof
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nested werkzameStof written as the first child element. While it is Nothing, the
        ''' serializer leaves the element out.
        ''' </summary>
        Private werkzameStofField As werkzameStof

        ''' <summary>
        ''' New Decimal(0, 0, 0, False, 1) is zero with scale 1, that is 0.0, matching the
        ''' DefaultValue "0.0" on dosering. A freshly created object is therefore written without a
        ''' dosering element.
        ''' </summary>
        Private doseringField As Decimal = New Decimal(0, 0, 0, False, 1)

        ''' <summary>
        ''' The minimum and maximum are strings, unlike dosering, so any text set here is written
        ''' unchanged and never parsed as a number.
        ''' </summary>
        Private minimumDoseringField As String

        Private maximumDoseringField As String

        Private eenheidField As String

        Private correctiedagdoseringField As String

        ''' <summary>
        ''' Same 0.0 initializer as doseringField, so a missing therapieduur element reads back as
        ''' 0.0.
        ''' </summary>
        Private therapieduurField As Decimal = New Decimal(0, 0, 0, False, 1)

        Private therapieduurgvpField As Decimal = New Decimal(0, 0, 0, False, 1)

        Private dagDoseringsFactorField As String

        Private idField As String

        ''' <summary>
        ''' Order values 0 to 8 fix the child element sequence. Once one member of a class uses
        ''' Order, XmlSerializer requires every element member of that class to have one, so a new
        ''' element property needs the next number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property WerkzameStof() As werkzameStof
            Get
                Return Me.werkzameStofField
            End Get
            Set
                Me.werkzameStofField = Value
                Me.RaisePropertyChanged("WerkzameStof")
            End Set
        End Property

        ''' <summary>
        ''' Because the default is 0.0, the serializer skips this element whenever the value equals
        ''' zero. Decimal equality ignores scale, so 0, 0.0 and 0.00 are all omitted. On reading, an
        ''' absent element leaves the 0.0 from the field initializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1), System.ComponentModel.DefaultValueAttribute(GetType(Decimal), "0.0")>
        Public Property dosering() As Decimal
            Get
                Return Me.doseringField
            End Get
            Set
                Me.doseringField = Value
                Me.RaisePropertyChanged("dosering")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property minimumDosering() As String
            Get
                Return Me.minimumDoseringField
            End Get
            Set
                Me.minimumDoseringField = Value
                Me.RaisePropertyChanged("minimumDosering")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property maximumDosering() As String
            Get
                Return Me.maximumDoseringField
            End Get
            Set
                Me.maximumDoseringField = Value
                Me.RaisePropertyChanged("maximumDosering")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property eenheid() As String
            Get
                Return Me.eenheidField
            End Get
            Set
                Me.eenheidField = Value
                Me.RaisePropertyChanged("eenheid")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property correctiedagdosering() As String
            Get
                Return Me.correctiedagdoseringField
            End Get
            Set
                Me.correctiedagdoseringField = Value
                Me.RaisePropertyChanged("correctiedagdosering")
            End Set
        End Property

        ''' <summary>
        ''' Same default rule as dosering: a therapieduur of zero is not written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6), System.ComponentModel.DefaultValueAttribute(GetType(Decimal), "0.0")>
        Public Property therapieduur() As Decimal
            Get
                Return Me.therapieduurField
            End Get
            Set
                Me.therapieduurField = Value
                Me.RaisePropertyChanged("therapieduur")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7), System.ComponentModel.DefaultValueAttribute(GetType(Decimal), "0.0")>
        Public Property therapieduurgvp() As Decimal
            Get
                Return Me.therapieduurgvpField
            End Get
            Set
                Me.therapieduurgvpField = Value
                Me.RaisePropertyChanged("therapieduurgvp")
            End Set
        End Property

        ''' <summary>
        ''' Stored as a string, so the factor is carried as text and not checked to be numeric.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property dagDoseringsFactor() As String
            Get
                Return Me.dagDoseringsFactorField
            End Get
            Set
                Me.dagDoseringsFactorField = Value
                Me.RaisePropertyChanged("dagDoseringsFactor")
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute of this element rather than a child. DataType integer maps the
        ''' XML integer type onto String, so the value is not bounded by a .NET integer range and is
        ''' kept as the text read.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' Raised by each setter. Replacing a nested object or array raises it here, but changes
        ''' inside that nested object or array do not.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter after the field is stored, so handlers reading the property
        ''' already see the new value. It fires even when the value is unchanged, and RaiseEvent
        ''' does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one werkzameStof. It appears both inside doseringWerkzamestof and in the
    ''' WerkzameStoffen array of repertoriumType, with the same element order in each place.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class werkzameStof
        Implements System.ComponentModel.INotifyPropertyChanged

        Private naamField As String

        Private eenheidField As String

        ''' <summary>
        ''' Reference to a doseringsVorm element. While it is Nothing, the doseringsvorm element is
        ''' omitted.
        ''' </summary>
        Private doseringsvormField As doseringsVorm

        ''' <summary>
        ''' Initialized to 0.0 to match the DefaultValue on hoeveelheid, so a zero amount is not
        ''' written.
        ''' </summary>
        Private hoeveelheidField As Decimal = New Decimal(0, 0, 0, False, 1)

        Private correctiefactordoseringField As Decimal = New Decimal(0, 0, 0, False, 1)

        Private idField As String

        ''' <summary>
        ''' A second integer-typed attribute kept as a string. Nothing here ties it to any other
        ''' object.
        ''' </summary>
        Private koppelidField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = Value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property eenheid() As String
            Get
                Return Me.eenheidField
            End Get
            Set
                Me.eenheidField = Value
                Me.RaisePropertyChanged("eenheid")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property doseringsvorm() As doseringsVorm
            Get
                Return Me.doseringsvormField
            End Get
            Set
                Me.doseringsvormField = Value
                Me.RaisePropertyChanged("doseringsvorm")
            End Set
        End Property

        ''' <summary>
        ''' Default 0.0: any zero hoeveelheid, whatever its scale, is skipped on writing and reads
        ''' back as 0.0 when absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3), System.ComponentModel.DefaultValueAttribute(GetType(Decimal), "0.0")>
        Public Property hoeveelheid() As Decimal
            Get
                Return Me.hoeveelheidField
            End Get
            Set
                Me.hoeveelheidField = Value
                Me.RaisePropertyChanged("hoeveelheid")
            End Set
        End Property

        ''' <summary>
        ''' Same default rule: a correctiefactordosering of zero is omitted from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4), System.ComponentModel.DefaultValueAttribute(GetType(Decimal), "0.0")>
        Public Property correctiefactordosering() As Decimal
            Get
                Return Me.correctiefactordoseringField
            End Get
            Set
                Me.correctiefactordoseringField = Value
                Me.RaisePropertyChanged("correctiefactordosering")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = Value
                Me.RaisePropertyChanged("koppelid")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one indicatie with code, naam and tekst as ordered elements and four integer-typed
    ''' attributes kept as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class indicatie
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codeField As String

        Private naamField As String

        Private tekstField As String

        ''' <summary>
        ''' Holds the doelDier entries. It stays Nothing until set or read.
        ''' </summary>
        Private doeldierenField() As doelDier

        Private idField As String

        Private koppelidField As String

        Private parentidField As String

        Private statusField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = Value
                Me.RaisePropertyChanged("code")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = Value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property tekst() As String
            Get
                Return Me.tekstField
            End Get
            Set
                Me.tekstField = Value
                Me.RaisePropertyChanged("tekst")
            End Set
        End Property

        ''' <summary>
        ''' Written as a Doeldieren wrapper element with one Doeldier child per entry. When the
        ''' array is Nothing the wrapper is omitted. On reading, the serializer builds the array
        ''' from the children it finds.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3),
            System.Xml.Serialization.XmlArrayItemAttribute("Doeldier", IsNullable:=False)>
        Public Property Doeldieren() As doelDier()
            Get
                Return Me.doeldierenField
            End Get
            Set
                Me.doeldierenField = Value
                Me.RaisePropertyChanged("Doeldieren")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = Value
                Me.RaisePropertyChanged("koppelid")
            End Set
        End Property

        ''' <summary>
        ''' parentid is stored as text only. This class does not look up or validate the referenced
        ''' indicatie.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property parentid() As String
            Get
                Return Me.parentidField
            End Get
            Set
                Me.parentidField = Value
                Me.RaisePropertyChanged("parentid")
            End Set
        End Property

        ''' <summary>
        ''' status is an integer-typed attribute held as a string, so any status text set here is
        ''' written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = Value
                Me.RaisePropertyChanged("status")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one onderdeel with naam and value elements, two optional timestamps and three
    ''' integer-typed attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class onderdeel
        Implements System.ComponentModel.INotifyPropertyChanged

        Private naamField As String

        Private valueField As String

        ''' <summary>
        ''' Starts at the default Date value. Whether it is written depends on
        ''' createdateFieldSpecified, not on this value.
        ''' </summary>
        Private createdateField As Date

        ''' <summary>
        ''' False by default, so a new onderdeel writes no createdate element even after createdate
        ''' is assigned, unless this flag is also set.
        ''' </summary>
        Private createdateFieldSpecified As Boolean

        Private updateField As Date

        Private updateFieldSpecified As Boolean

        Private idField As String

        Private idxField As String

        Private koppelidField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = Value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property

        ''' <summary>
        ''' Inside the setter, Value is the implicit setter parameter and not this property. Local
        ''' names take precedence over members, and VB names are case-insensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
                Me.RaisePropertyChanged("value")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property createdate() As Date
            Get
                Return Me.createdateField
            End Get
            Set
                Me.createdateField = Value
                Me.RaisePropertyChanged("createdate")
            End Set
        End Property

        ''' <summary>
        ''' Follows the XmlSerializer Specified convention: the createdate element is written only
        ''' when this is True, and reading sets it True when the element is present. XmlIgnore keeps
        ''' the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property createdateSpecified() As Boolean
            Get
                Return Me.createdateFieldSpecified
            End Get
            Set
                Me.createdateFieldSpecified = Value
                Me.RaisePropertyChanged("createdateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Paired with updateSpecified. Setting update alone does not put it in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property update() As Date
            Get
                Return Me.updateField
            End Get
            Set
                Me.updateField = Value
                Me.RaisePropertyChanged("update")
            End Set
        End Property

        ''' <summary>
        ''' Same Specified convention as createdateSpecified, controlling whether the update element
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property updateSpecified() As Boolean
            Get
                Return Me.updateFieldSpecified
            End Get
            Set
                Me.updateFieldSpecified = Value
                Me.RaisePropertyChanged("updateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' idx is another integer-typed attribute held as text. Nothing here keeps it unique or in
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property idx() As String
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = Value
                Me.RaisePropertyChanged("idx")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = Value
                Me.RaisePropertyChanged("koppelid")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Minimal type holding a naam element and an integer-typed id attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class farmaceutischeVorm
        Implements System.ComponentModel.INotifyPropertyChanged

        Private naamField As String

        Private idField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = Value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Container for five arrays, written in the order given by Order 0 to 4. Each array becomes a
    ''' wrapper element named after its property, with singular item elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class repertoriumType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each array field stays Nothing until assigned or read. A Nothing array produces no
        ''' wrapper element.
        ''' </summary>
        Private farmaceutischeVormenField() As farmaceutischeVorm

        Private werkzameStoffenField() As werkzameStof

        Private onderdelenField() As onderdeel

        Private indicatiesField() As indicatie

        Private wachttijdenField() As wachttijd

        ''' <summary>
        ''' IsNullable False means no xsi:nil form is used for FarmaceutischeVorm items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),
            System.Xml.Serialization.XmlArrayItemAttribute("FarmaceutischeVorm", IsNullable:=False)>
        Public Property FarmaceutischeVormen() As farmaceutischeVorm()
            Get
                Return Me.farmaceutischeVormenField
            End Get
            Set
                Me.farmaceutischeVormenField = Value
                Me.RaisePropertyChanged("FarmaceutischeVormen")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),
            System.Xml.Serialization.XmlArrayItemAttribute("WerkzameStof", IsNullable:=False)>
        Public Property WerkzameStoffen() As werkzameStof()
            Get
                Return Me.werkzameStoffenField
            End Get
            Set
                Me.werkzameStoffenField = Value
                Me.RaisePropertyChanged("WerkzameStoffen")
            End Set
        End Property

        ''' <summary>
        ''' Onderdeel items carry their own Specified flags, so their timestamps appear only where
        ''' those flags are True.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2),
            System.Xml.Serialization.XmlArrayItemAttribute("Onderdeel", IsNullable:=False)>
        Public Property Onderdelen() As onderdeel()
            Get
                Return Me.onderdelenField
            End Get
            Set
                Me.onderdelenField = Value
                Me.RaisePropertyChanged("Onderdelen")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Order:=3),
            System.Xml.Serialization.XmlArrayItemAttribute("Indicatie", IsNullable:=False)>
        Public Property Indicaties() As indicatie()
            Get
                Return Me.indicatiesField
            End Get
            Set
                Me.indicatiesField = Value
                Me.RaisePropertyChanged("Indicaties")
            End Set
        End Property

        ''' <summary>
        ''' Wachttijd items are written with the element name given here, whatever the shape of the
        ''' wachttijd type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4),
            System.Xml.Serialization.XmlArrayItemAttribute("Wachttijd", IsNullable:=False)>
        Public Property Wachttijden() As wachttijd()
            Get
                Return Me.wachttijdenField
            End Get
            Set
                Me.wachttijdenField = Value
                Me.RaisePropertyChanged("Wachttijden")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
