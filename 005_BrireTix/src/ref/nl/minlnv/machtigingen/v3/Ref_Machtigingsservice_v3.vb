' Holds a set of XML-serializable data classes that share one schema namespace. Each class keeps
' its values in private fields behind properties, and every setter stores the value and then
' raises PropertyChanged with the property's name. XmlSerializer reads and writes each class as a
' sequence of child elements in the Order given on its properties. Most values are kept as raw
' strings, so no parsing or range checking happens here. The classes nest: adresType holds a
' postcodeType, beheerdergegevensType holds an adresType, and stalgegevensType holds an array of
' stalkenmerkenType. Notifications do not bubble, so a listener on a parent object hears only that
' a child reference was replaced, not edits made inside the child.
Namespace ref.nl.minlnv.machtigingen.v3

''' <summary>
''' The XmlType namespace puts this class's child elements in that schema namespace. If a document
''' uses another namespace, XmlSerializer does not match its elements and the properties stay
''' Nothing. Serializable covers runtime field serialization, which is separate from XmlSerializer;
''' XmlSerializer works only through the public properties. DebuggerStepThrough makes the debugger
''' step over these accessors.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
Public Class postcodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields start as Nothing. When writing, XmlSerializer omits a child element whose
    ''' value is Nothing. When reading, it leaves the field Nothing if the element is absent.
    ''' </summary>
    Private plaatsCodeField As String
    
    Private lettercodeField As String
    
    ''' <summary>
    ''' Order fixes the element position: plaatsCode is written first and lettercode second, and
    ''' XmlSerializer expects that sequence when reading. Once any member carries Order, every
    ''' serialized member of the class must carry one, or XmlSerializer throws when it builds its
    ''' mapping. A property added later therefore needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property plaatsCode() As String
        Get
            Return Me.plaatsCodeField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property back sees the new value. The event fires even when the new value equals the
            ' old one. It also fires while XmlSerializer fills the object during deserialization.
            Me.plaatsCodeField = value
            ' The name passed is a string literal and must match the property name exactly. If the
            ' property is renamed but keeps the old string, listeners receive a name they cannot
            ' bind.
            Me.RaisePropertyChanged("plaatsCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property lettercode() As String
        Get
            Return Me.lettercodeField
        End Get
        Set
            Me.lettercodeField = value
            Me.RaisePropertyChanged("lettercode")
        End Set
    End Property
    
    ''' <summary>
    ''' This is a field-like event: with no subscribers, RaiseEvent does nothing, so the setters
    ''' need no null check.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise notifications for properties it adds. Each setter
    ''' above calls it with its own name after storing the value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Seven elements are written in Order 0 to 6, the last being the nested postcodeType, which
''' follows postcodeBuitenlands. Nothing here makes postcodeBuitenlands and postcode exclusive, so
''' both can be set and both get written.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
Public Class adresType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private straatnaamField As String
    
    Private huisnummerField As String
    
    Private huisnummerToevoegingField As String
    
    Private plaatsnaamField As String
    
    Private landcodeField As String
    
    Private postcodeBuitenlandsField As String
    
    ''' <summary>
    ''' Holds a reference to a separate postcodeType object. Edits to that object's plaatsCode or
    ''' lettercode raise PropertyChanged only on the postcodeType itself. Listeners on this
    ''' adresType see a change only when the postcode setter replaces the whole reference.
    ''' </summary>
    Private postcodeField As postcodeType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property straatnaam() As String
        Get
            Return Me.straatnaamField
        End Get
        Set
            Me.straatnaamField = value
            Me.RaisePropertyChanged("straatnaam")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property huisnummer() As String
        Get
            Return Me.huisnummerField
        End Get
        Set
            Me.huisnummerField = value
            Me.RaisePropertyChanged("huisnummer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property huisnummerToevoeging() As String
        Get
            Return Me.huisnummerToevoegingField
        End Get
        Set
            Me.huisnummerToevoegingField = value
            Me.RaisePropertyChanged("huisnummerToevoeging")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property plaatsnaam() As String
        Get
            Return Me.plaatsnaamField
        End Get
        Set
            Me.plaatsnaamField = value
            Me.RaisePropertyChanged("plaatsnaam")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property landcode() As String
        Get
            Return Me.landcodeField
        End Get
        Set
            Me.landcodeField = value
            Me.RaisePropertyChanged("landcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property postcodeBuitenlands() As String
        Get
            Return Me.postcodeBuitenlandsField
        End Get
        Set
            Me.postcodeBuitenlandsField = value
            Me.RaisePropertyChanged("postcodeBuitenlands")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing drops the whole postcode element from the next serialization. There is no
    ''' empty-element form for it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property postcode() As postcodeType
        Get
            Return Me.postcodeField
        End Get
        Set
            Me.postcodeField = value
            Me.RaisePropertyChanged("postcode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Nests an adresType at Order 3, between naam and geboortedatum. In the XML, the nested block
''' therefore sits in the middle of the flat string elements rather than at the end.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
Public Class beheerdergegevensType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private beheerderIdField As String
    
    Private relatienummerBeheerderField As String
    
    Private naamField As String
    
    Private adresField As adresType
    
    ''' <summary>
    ''' Dates are plain strings: XmlSerializer copies the element text unchanged. Their format is
    ''' whatever the caller or the incoming document supplies. Comparing datumIngang with datumEinde
    ''' needs parsing first, which this class does not do.
    ''' </summary>
    Private geboortedatumField As String
    
    Private datumIngangField As String
    
    Private datumEindeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property beheerderId() As String
        Get
            Return Me.beheerderIdField
        End Get
        Set
            Me.beheerderIdField = value
            Me.RaisePropertyChanged("beheerderId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property relatienummerBeheerder() As String
        Get
            Return Me.relatienummerBeheerderField
        End Get
        Set
            Me.relatienummerBeheerderField = value
            Me.RaisePropertyChanged("relatienummerBeheerder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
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
    ''' Replacing the adresType reference raises "adres" here. Changes made inside the existing
    ''' adresType raise events only on that object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property adres() As adresType
        Get
            Return Me.adresField
        End Get
        Set
            Me.adresField = value
            Me.RaisePropertyChanged("adres")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property geboortedatum() As String
        Get
            Return Me.geboortedatumField
        End Get
        Set
            Me.geboortedatumField = value
            Me.RaisePropertyChanged("geboortedatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property datumIngang() As String
        Get
            Return Me.datumIngangField
        End Get
        Set
            Me.datumIngangField = value
            Me.RaisePropertyChanged("datumIngang")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property datumEinde() As String
        Get
            Return Me.datumEindeField
        End Get
        Set
            Me.datumEindeField = value
            Me.RaisePropertyChanged("datumEinde")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Fourteen string elements, Order 0 to 13, with no nested types. Within this file the class is
''' used as the item type of stalgegevensType.stalkenmerken.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
Public Class stalkenmerkenType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private stalkenmerkenIdField As String
    
    Private stalnummerField As String
    
    Private meldingeenheidProductiedoelIdField As String
    
    Private houderijvormField As String
    
    Private bijzonderhedenHouderijvormField As String
    
    ''' <summary>
    ''' Capacity and area values are strings as well. For example, 120 is kept as the text "120",
    ''' and any arithmetic needs an explicit conversion done by the caller.
    ''' </summary>
    Private maximaalToegestaneCapaciteitAantalField As String
    
    Private maximaalToegestaneCapaciteitCategorieField As String
    
    Private oppervlakteOpgegevenField As String
    
    Private toelichtingOppervlakteOpgegevenField As String
    
    Private oppervlakteGeconstateerdField As String
    
    Private toelichtingOppervlakteGeconstateerdField As String
    
    Private datumVerbouwingField As String
    
    Private datumIngangField As String
    
    Private datumEindeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property stalkenmerkenId() As String
        Get
            Return Me.stalkenmerkenIdField
        End Get
        Set
            Me.stalkenmerkenIdField = value
            Me.RaisePropertyChanged("stalkenmerkenId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property stalnummer() As String
        Get
            Return Me.stalnummerField
        End Get
        Set
            Me.stalnummerField = value
            Me.RaisePropertyChanged("stalnummer")
        End Set
    End Property
    
    ''' <summary>
    ''' The same element name appears in diersoortgegevensType. Nothing in these classes links the
    ''' two values, so any matching between them is left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property meldingeenheidProductiedoelId() As String
        Get
            Return Me.meldingeenheidProductiedoelIdField
        End Get
        Set
            Me.meldingeenheidProductiedoelIdField = value
            Me.RaisePropertyChanged("meldingeenheidProductiedoelId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property houderijvorm() As String
        Get
            Return Me.houderijvormField
        End Get
        Set
            Me.houderijvormField = value
            Me.RaisePropertyChanged("houderijvorm")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property bijzonderhedenHouderijvorm() As String
        Get
            Return Me.bijzonderhedenHouderijvormField
        End Get
        Set
            Me.bijzonderhedenHouderijvormField = value
            Me.RaisePropertyChanged("bijzonderhedenHouderijvorm")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property maximaalToegestaneCapaciteitAantal() As String
        Get
            Return Me.maximaalToegestaneCapaciteitAantalField
        End Get
        Set
            Me.maximaalToegestaneCapaciteitAantalField = value
            Me.RaisePropertyChanged("maximaalToegestaneCapaciteitAantal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property maximaalToegestaneCapaciteitCategorie() As String
        Get
            Return Me.maximaalToegestaneCapaciteitCategorieField
        End Get
        Set
            Me.maximaalToegestaneCapaciteitCategorieField = value
            Me.RaisePropertyChanged("maximaalToegestaneCapaciteitCategorie")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
    Public Property oppervlakteOpgegeven() As String
        Get
            Return Me.oppervlakteOpgegevenField
        End Get
        Set
            Me.oppervlakteOpgegevenField = value
            Me.RaisePropertyChanged("oppervlakteOpgegeven")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property toelichtingOppervlakteOpgegeven() As String
        Get
            Return Me.toelichtingOppervlakteOpgegevenField
        End Get
        Set
            Me.toelichtingOppervlakteOpgegevenField = value
            Me.RaisePropertyChanged("toelichtingOppervlakteOpgegeven")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
    Public Property oppervlakteGeconstateerd() As String
        Get
            Return Me.oppervlakteGeconstateerdField
        End Get
        Set
            Me.oppervlakteGeconstateerdField = value
            Me.RaisePropertyChanged("oppervlakteGeconstateerd")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
    Public Property toelichtingOppervlakteGeconstateerd() As String
        Get
            Return Me.toelichtingOppervlakteGeconstateerdField
        End Get
        Set
            Me.toelichtingOppervlakteGeconstateerdField = value
            Me.RaisePropertyChanged("toelichtingOppervlakteGeconstateerd")
        End Set
    End Property
    
    ''' <summary>
    ''' datumVerbouwing, datumIngang and datumEinde are independent strings. No ordering between
    ''' them is checked when setting or deserializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
    Public Property datumVerbouwing() As String
        Get
            Return Me.datumVerbouwingField
        End Get
        Set
            Me.datumVerbouwingField = value
            Me.RaisePropertyChanged("datumVerbouwing")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
    Public Property datumIngang() As String
        Get
            Return Me.datumIngangField
        End Get
        Set
            Me.datumIngangField = value
            Me.RaisePropertyChanged("datumIngang")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
    Public Property datumEinde() As String
        Get
            Return Me.datumEindeField
        End Get
        Set
            Me.datumEindeField = value
            Me.RaisePropertyChanged("datumEinde")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Combines flat string elements at Order 0 to 3 with a repeating stalkenmerkenType list at Order
''' 4, so all list items come after datumEinde in the XML.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
Public Class stalgegevensType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private stalIdField As String
    
    Private pandIdBAGField As String
    
    Private stalBouwjaarField As String
    
    Private datumEindeField As String
    
    ''' <summary>
    ''' The array is Nothing until it is assigned, or until XmlSerializer finds at least one
    ''' stalkenmerken element while reading.
    ''' </summary>
    Private stalkenmerkenField() As stalkenmerkenType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property stalId() As String
        Get
            Return Me.stalIdField
        End Get
        Set
            Me.stalIdField = value
            Me.RaisePropertyChanged("stalId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property pandIdBAG() As String
        Get
            Return Me.pandIdBAGField
        End Get
        Set
            Me.pandIdBAGField = value
            Me.RaisePropertyChanged("pandIdBAG")
        End Set
    End Property
    
    ''' <summary>
    ''' The year is stored as text, so a value such as "1998" is neither validated nor converted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property stalBouwjaar() As String
        Get
            Return Me.stalBouwjaarField
        End Get
        Set
            Me.stalBouwjaarField = value
            Me.RaisePropertyChanged("stalBouwjaar")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property datumEinde() As String
        Get
            Return Me.datumEindeField
        End Get
        Set
            Me.datumEindeField = value
            Me.RaisePropertyChanged("datumEinde")
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element on an array property, without XmlArray, makes the list unwrapped: each
    ''' item becomes its own sibling stalkenmerken element with no container element. For example,
    ''' an array of three items yields three consecutive stalkenmerken elements after datumEinde.
    ''' Nothing or an empty array yields none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("stalkenmerken", Order:=4)> _
    Public Property stalkenmerken() As stalkenmerkenType()
        Get
            Return Me.stalkenmerkenField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged. Assigning an element by
            ' index, or changing an item's own properties, does not notify listeners on this
            ' object.
            Me.stalkenmerkenField = value
            Me.RaisePropertyChanged("stalkenmerken")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the only value-type property in the file, dierSoort. It is paired with a Specified flag
''' that decides whether dierSoort is written at all.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
Public Class diersoortgegevensType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private meldingeenheidProductiedoelIdField As String
    
    ''' <summary>
    ''' An Integer defaults to 0, so without the flag below, a missing element and an explicit 0
    ''' could not be told apart.
    ''' </summary>
    Private dierSoortField As Integer
    
    ''' <summary>
    ''' Follows the XmlSerializer Specified naming convention. When writing, dierSoort is emitted
    ''' only if this flag is True. When reading, the flag is set True if a dierSoort element is
    ''' present.
    ''' </summary>
    Private dierSoortFieldSpecified As Boolean
    
    Private productiedoelField As String
    
    Private registratienummerInrichtingField As String
    
    Private datumIngangField As String
    
    Private datumEindeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property meldingeenheidProductiedoelId() As String
        Get
            Return Me.meldingeenheidProductiedoelIdField
        End Get
        Set
            Me.meldingeenheidProductiedoelIdField = value
            Me.RaisePropertyChanged("meldingeenheidProductiedoelId")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting dierSoort does not touch dierSoortSpecified. Example: setting dierSoort to 3 while
    ''' the flag stays False writes no dierSoort element. Deserializing that output gives dierSoort
    ''' 0 and the flag False, so callers must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property dierSoort() As Integer
        Get
            Return Me.dierSoortField
        End Get
        Set
            Me.dierSoortField = value
            Me.RaisePropertyChanged("dierSoort")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML as an element of its own, and it also exempts the
    ''' flag from the Order rule. XmlSerializer still finds the flag by its name to decide whether
    ''' to write dierSoort.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property dierSoortSpecified() As Boolean
        Get
            Return Me.dierSoortFieldSpecified
        End Get
        Set
            Me.dierSoortFieldSpecified = value
            ' Raises its own notification, separate from dierSoort. A listener tracking both
            ' therefore gets two events when a caller sets the value and then the flag.
            Me.RaisePropertyChanged("dierSoortSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property productiedoel() As String
        Get
            Return Me.productiedoelField
        End Get
        Set
            Me.productiedoelField = value
            Me.RaisePropertyChanged("productiedoel")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property registratienummerInrichting() As String
        Get
            Return Me.registratienummerInrichtingField
        End Get
        Set
            Me.registratienummerInrichtingField = value
            Me.RaisePropertyChanged("registratienummerInrichting")
        End Set
    End Property
    
    ''' <summary>
    ''' As in the other classes, these date strings pass through unchanged. An empty or Nothing
    ''' datumEinde is stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property datumIngang() As String
        Get
            Return Me.datumIngangField
        End Get
        Set
            Me.datumIngangField = value
            Me.RaisePropertyChanged("datumIngang")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property datumEinde() As String
        Get
            Return Me.datumEindeField
        End Get
        Set
            Me.datumEindeField = value
            Me.RaisePropertyChanged("datumEinde")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
