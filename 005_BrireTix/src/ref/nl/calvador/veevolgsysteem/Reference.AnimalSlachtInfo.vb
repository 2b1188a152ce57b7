' Defines four XML-serializable data classes. UploadItemRFIDTag pairs a SendTo string with an
' array of RFIDTag. Kwaliteitssysteem and KDSBevinding each hold a Code and an Omschrijving
' string, and Kwaliteitssysteem adds a Boolean flag. AnimalSlachtInfo is one large record that
' gathers Organisation references, ids, dates, weights and three arrays, two of them made of the
' record types above. None of the classes has logic beyond storage: each public setter writes its
' private backing field and then calls RaisePropertyChanged with the property's own name.
' XmlSerializer reads and writes the properties as elements in ascending Order, and no constructor
' or check enforces which properties must be filled.
Namespace ref.nl.calvador.veevolgsysteem
    
    ''' <summary>
    ''' XmlType qualifies this type's elements with the namespace given here, so XML using another
    ''' namespace will not bind to these properties. DebuggerStepThrough makes the debugger step
    ''' over the accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class UploadItemRFIDTag
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for SendTo. While it is Nothing the serializer leaves the SendTo element
        ''' out; an empty string instead writes an empty element, and each form reads back as it was
        ''' written.
        ''' </summary>
        Private sendToField As String
        
        ''' <summary>
        ''' Backing array for RFIDTags. The getter hands out this same array reference, so replacing
        ''' an item inside it changes the object without any PropertyChanged; only assigning a new
        ''' array notifies.
        ''' </summary>
        Private rFIDTagsField() As RFIDTag
        
        ''' <summary>
        ''' Order:=0 puts SendTo first. Once any member carries an Order, XmlSerializer requires
        ''' every serialized member of the class to have one, so a property added here without an
        ''' Order makes serializer construction throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property SendTo() As String
            Get
                Return Me.sendToField
            End Get
            Set
                Me.sendToField = value
                ' Notifying after the store means a handler that reads SendTo sees the new value.
                ' The event fires even when the same value is assigned again, because the setter
                ' makes no comparison.
                Me.RaisePropertyChanged("SendTo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray wraps the items in a RFIDTags container element. Nothing writes no container,
        ''' an empty array writes an empty container, and two tags write the container with two
        ''' child elements. On reading, a missing container leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property RFIDTags() As RFIDTag()
            Get
                Return Me.rFIDTagsField
            End Get
            Set
                Me.rFIDTagsField = value
                Me.RaisePropertyChanged("RFIDTags")
            End Set
        End Property
        
        ''' <summary>
        ''' Event required by INotifyPropertyChanged. Handlers receive only the property name and
        ''' must read the property itself to get the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by both setters. RaiseEvent with no handler attached does nothing, and it runs on
        ''' whatever thread performed the assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so one handler subscribed to several instances can tell which of
            ' them changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of the Kwaliteitssystemen array of AnimalSlachtInfo. It is written as a child
    ''' element holding Code, Omschrijving and IsToegepast in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class Kwaliteitssysteem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private omschrijvingField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so an instance whose IsToegepast was never assigned still
        ''' writes the element with the text false. On reading, a missing element also leaves False,
        ''' so absent and false cannot be told apart.
        ''' </summary>
        Private isToegepastField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("Omschrijving")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places the flag last. On reading, the element text must be true, false, 1 or 0;
        ''' any other text makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IsToegepast() As Boolean
            Get
                Return Me.isToegepastField
            End Get
            Set
                Me.isToegepastField = value
                Me.RaisePropertyChanged("IsToegepast")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as Kwaliteitssysteem without the flag. Instances make up the KDSBevindingen array
    ''' of AnimalSlachtInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class KDSBevinding
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both strings may stay Nothing. After a round trip an omitted element comes back as
        ''' Nothing, while an empty string comes back as an empty string.
        ''' </summary>
        Private codeField As String
        
        Private omschrijvingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("Omschrijving")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one animal's record as 66 elements, Order 0 through 65. Seven of them are
    ''' Organisation references, seven are Double weights, nine are Nullable values, three are
    ''' arrays and two are plain Dates. Every property follows the same store-then-notify setter,
    ''' and nothing here derives one value from another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class AnimalSlachtInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer defaults to 0, so an unassigned DierExternID, Ritnummer or Slachtvolgnr still
        ''' serializes as 0. A reader cannot tell a real 0 from an unset value.
        ''' </summary>
        Private dierExternIDField As Integer
        
        Private iDLandField As String
        
        Private iDLevensnummerField As String
        
        ''' <summary>
        ''' First of seven Organisation fields. PropertyChanged here covers only assignment through
        ''' the matching setter, not changes made to an Organisation object after it was assigned.
        ''' </summary>
        Private grossierField As Organisation
        
        Private diersoortcodeField As String
        
        Private diersoortomschrijvingField As String
        
        Private ritnummerField As Integer
        
        ''' <summary>
        ''' A plain Date, not Nullable: unset, it holds Date.MinValue, which the serializer writes
        ''' like any real date, unlike the Nullable dates further down.
        ''' </summary>
        Private ritdatumField As Date
        
        Private transporteurField As Organisation
        
        Private kentekenTruckField As String
        
        Private kentekenAanhangerField As String
        
        ''' <summary>
        ''' Nullable, so "no code" stays distinct from 0: Nothing is written as a nil element, while
        ''' 0 is written as 0.
        ''' </summary>
        Private vervoerswijzecodeField As System.Nullable(Of Integer)
        
        Private vervoerswijzenaamField As String
        
        Private aanvoerbonField As String
        
        Private leverancierField As Organisation
        
        Private aanvoerwijzecodeField As String
        
        Private aanvoerwijzenaamField As String
        
        ''' <summary>
        ''' Laadtijdstip and Lostijdstip are both optional and independent. Nothing checks that one
        ''' comes before the other, so any pair is stored as given.
        ''' </summary>
        Private laadtijdstipField As System.Nullable(Of Date)
        
        Private lostijdstipField As System.Nullable(Of Date)
        
        Private herkomstField As Organisation
        
        Private bestemmingField As Organisation
        
        ''' <summary>
        ''' Nullable Boolean with three states: Nothing, False and True. Unlike BSEtest, an unknown
        ''' value survives a round trip as Nothing instead of collapsing to False.
        ''' </summary>
        Private doodAangevoerdField As System.Nullable(Of Boolean)
        
        Private aanvoerOpmerkingenField As String
        
        Private partijnummerField As System.Nullable(Of Integer)
        
        Private slachterijField As Organisation
        
        Private slachtdatumField As Date
        
        Private slachtvolgnrField As Integer
        
        ''' <summary>
        ''' Seven Double weights run from here down to vWAAfkeurgewichtField. No relation between
        ''' them is computed or checked, so Afrekengewicht is whatever was assigned, not a value
        ''' derived from Basisgewicht and Tarragewicht.
        ''' </summary>
        Private basisgewichtField As Double
        
        Private tarragewichtField As Double
        
        Private cBSgewichtField As Double
        
        Private vetcorrectiegewichtField As Double
        
        Private afrekengewichtField As Double
        
        Private afkeurgewichtField As Double
        
        Private vWAAfkeurgewichtField As Double
        
        Private diersoortField As String
        
        Private kleurcodeField As String
        
        Private bevleesdheidField As String
        
        Private bevettingField As String
        
        Private rVV_aanvoercodeField As String
        
        ''' <summary>
        ''' The only non-nullable Boolean in this class: it always serializes, and an unset value is
        ''' written as false.
        ''' </summary>
        Private bSEtestField As Boolean
        
        Private afwijkingIDField As String
        
        Private afwijkingomschrijvingField As String
        
        Private slachtwijzeField As String
        
        Private opmerkingField As String
        
        ''' <summary>
        ''' First of three array fields; the others are KDSBevindingen and Kwaliteitssystemen. Each
        ''' is Nothing until assigned and is exposed by reference through its getter.
        ''' </summary>
        Private afkeurorganenField() As Afkeurorgaan
        
        Private kwaliteitcodeField As System.Nullable(Of Integer)
        
        Private kwaliteitomschrijvingField As String
        
        Private barcodeField As String
        
        Private werknummerField As String
        
        Private relatienummerHouderField As String
        
        Private uBNActueelField As String
        
        Private geboortedatumField As System.Nullable(Of Date)
        
        Private haarkleurField As String
        
        Private sexeField As String
        
        Private iD_MoederlandcodeField As String
        
        Private iD_MoederlevensnrField As String
        
        Private herkomstLandField As String
        
        Private oorsprongLandField As String
        
        Private importdatumField As System.Nullable(Of Date)
        
        Private einddatumField As System.Nullable(Of Date)
        
        Private redenEindeField As String
        
        Private herkomstUBNField As String
        
        ''' <summary>
        ''' Filled only by assigning a whole array or by deserializing a KDSBevindingen container.
        ''' Adding items later means building and assigning a new array, because arrays cannot grow
        ''' in place.
        ''' </summary>
        Private kDSBevindingenField() As KDSBevinding
        
        Private kwaliteitssystemenField() As Kwaliteitssysteem
        
        Private nvwaOnderzoekredenField As String
        
        Private klantField As Organisation
        
        ''' <summary>
        ''' DierExternID is the first element. The Order values on this class run from 0 to 65
        ''' without gaps, so inserting a property in the middle means renumbering every later Order
        ''' to keep the existing element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DierExternID() As Integer
            Get
                Return Me.dierExternIDField
            End Get
            Set
                Me.dierExternIDField = value
                ' The name string must match the property name exactly. A misspelt name still
                ' raises the event, but bindings listening for the real property miss the change.
                Me.RaisePropertyChanged("DierExternID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IDLand() As String
            Get
                Return Me.iDLandField
            End Get
            Set
                Me.iDLandField = value
                Me.RaisePropertyChanged("IDLand")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IDLevensnummer() As String
            Get
                Return Me.iDLevensnummerField
            End Get
            Set
                Me.iDLevensnummerField = value
                Me.RaisePropertyChanged("IDLevensnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a nested Grossier element whose content comes from the Organisation type.
        ''' Transporteur, Leverancier, Herkomst, Bestemming, Slachterij and Klant are written the
        ''' same way under their own names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Grossier() As Organisation
            Get
                Return Me.grossierField
            End Get
            Set
                Me.grossierField = value
                Me.RaisePropertyChanged("Grossier")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Diersoortcode() As String
            Get
                Return Me.diersoortcodeField
            End Get
            Set
                Me.diersoortcodeField = value
                Me.RaisePropertyChanged("Diersoortcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Diersoortomschrijving() As String
            Get
                Return Me.diersoortomschrijvingField
            End Get
            Set
                Me.diersoortomschrijvingField = value
                Me.RaisePropertyChanged("Diersoortomschrijving")
            End Set
        End Property
        
        ''' <summary>
        ''' Ritnummer is a 32-bit Integer. XML text outside that range, or text that is not a whole
        ''' number, makes deserialization throw instead of truncating.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Ritnummer() As Integer
            Get
                Return Me.ritnummerField
            End Get
            Set
                Me.ritnummerField = value
                Me.RaisePropertyChanged("Ritnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as xs:dateTime using the value's Kind: a Utc value gets a trailing Z, a Local
        ''' value gets its offset, and an Unspecified value gets neither. A consumer may therefore
        ''' read the same clock time differently depending on how the Date was created.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property Ritdatum() As Date
            Get
                Return Me.ritdatumField
            End Get
            Set
                Me.ritdatumField = value
                Me.RaisePropertyChanged("Ritdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Transporteur() As Organisation
            Get
                Return Me.transporteurField
            End Get
            Set
                Me.transporteurField = value
                Me.RaisePropertyChanged("Transporteur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property KentekenTruck() As String
            Get
                Return Me.kentekenTruckField
            End Get
            Set
                Me.kentekenTruckField = value
                Me.RaisePropertyChanged("KentekenTruck")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property KentekenAanhanger() As String
            Get
                Return Me.kentekenAanhangerField
            End Get
            Set
                Me.kentekenAanhangerField = value
                Me.RaisePropertyChanged("KentekenAanhanger")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value produce an element marked xsi:nil instead of
        ''' leaving it out. On reading, a nil or missing element gives Nothing, and the text 3 gives
        ''' 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Vervoerswijzecode() As System.Nullable(Of Integer)
            Get
                Return Me.vervoerswijzecodeField
            End Get
            Set
                Me.vervoerswijzecodeField = value
                Me.RaisePropertyChanged("Vervoerswijzecode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property Vervoerswijzenaam() As String
            Get
                Return Me.vervoerswijzenaamField
            End Get
            Set
                Me.vervoerswijzenaamField = value
                Me.RaisePropertyChanged("Vervoerswijzenaam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property Aanvoerbon() As String
            Get
                Return Me.aanvoerbonField
            End Get
            Set
                Me.aanvoerbonField = value
                Me.RaisePropertyChanged("Aanvoerbon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property Leverancier() As Organisation
            Get
                Return Me.leverancierField
            End Get
            Set
                Me.leverancierField = value
                Me.RaisePropertyChanged("Leverancier")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property Aanvoerwijzecode() As String
            Get
                Return Me.aanvoerwijzecodeField
            End Get
            Set
                Me.aanvoerwijzecodeField = value
                Me.RaisePropertyChanged("Aanvoerwijzecode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property Aanvoerwijzenaam() As String
            Get
                Return Me.aanvoerwijzenaamField
            End Get
            Set
                Me.aanvoerwijzenaamField = value
                Me.RaisePropertyChanged("Aanvoerwijzenaam")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable date with IsNullable, so an unknown loading time is written as a nil element. A
        ''' set value follows the same Kind rules as Ritdatum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property Laadtijdstip() As System.Nullable(Of Date)
            Get
                Return Me.laadtijdstipField
            End Get
            Set
                Me.laadtijdstipField = value
                Me.RaisePropertyChanged("Laadtijdstip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property Lostijdstip() As System.Nullable(Of Date)
            Get
                Return Me.lostijdstipField
            End Get
            Set
                Me.lostijdstipField = value
                Me.RaisePropertyChanged("Lostijdstip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property Herkomst() As Organisation
            Get
                Return Me.herkomstField
            End Get
            Set
                Me.herkomstField = value
                Me.RaisePropertyChanged("Herkomst")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property Bestemming() As Organisation
            Get
                Return Me.bestemmingField
            End Get
            Set
                Me.bestemmingField = value
                Me.RaisePropertyChanged("Bestemming")
            End Set
        End Property
        
        ''' <summary>
        ''' A nil element reads back as Nothing, and the text true reads back as True. Any other
        ''' text makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property DoodAangevoerd() As System.Nullable(Of Boolean)
            Get
                Return Me.doodAangevoerdField
            End Get
            Set
                Me.doodAangevoerdField = value
                Me.RaisePropertyChanged("DoodAangevoerd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property AanvoerOpmerkingen() As String
            Get
                Return Me.aanvoerOpmerkingenField
            End Get
            Set
                Me.aanvoerOpmerkingenField = value
                Me.RaisePropertyChanged("AanvoerOpmerkingen")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Integer: a nil element reads back as Nothing, whereas Slachtvolgnr below can
        ''' never be empty and defaults to 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Partijnummer() As System.Nullable(Of Integer)
            Get
                Return Me.partijnummerField
            End Get
            Set
                Me.partijnummerField = value
                Me.RaisePropertyChanged("Partijnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property Slachterij() As Organisation
            Get
                Return Me.slachterijField
            End Get
            Set
                Me.slachterijField = value
                Me.RaisePropertyChanged("Slachterij")
            End Set
        End Property
        
        ''' <summary>
        ''' Like Ritdatum, a plain Date, so an unset value is written as Date.MinValue rather than
        ''' being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property Slachtdatum() As Date
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
                Me.RaisePropertyChanged("Slachtdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property Slachtvolgnr() As Integer
            Get
                Return Me.slachtvolgnrField
            End Get
            Set
                Me.slachtvolgnrField = value
                Me.RaisePropertyChanged("Slachtvolgnr")
            End Set
        End Property
        
        ''' <summary>
        ''' Doubles are written in invariant, round-trippable form. For example, 312.5 is written as
        ''' 312.5 whatever the thread's culture is, so a comma never appears as the decimal
        ''' separator.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property Basisgewicht() As Double
            Get
                Return Me.basisgewichtField
            End Get
            Set
                Me.basisgewichtField = value
                Me.RaisePropertyChanged("Basisgewicht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property Tarragewicht() As Double
            Get
                Return Me.tarragewichtField
            End Get
            Set
                Me.tarragewichtField = value
                Me.RaisePropertyChanged("Tarragewicht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property CBSgewicht() As Double
            Get
                Return Me.cBSgewichtField
            End Get
            Set
                Me.cBSgewichtField = value
                Me.RaisePropertyChanged("CBSgewicht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property Vetcorrectiegewicht() As Double
            Get
                Return Me.vetcorrectiegewichtField
            End Get
            Set
                Me.vetcorrectiegewichtField = value
                Me.RaisePropertyChanged("Vetcorrectiegewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored exactly as assigned: for instance, setting Basisgewicht to 300 and Tarragewicht
        ''' to 10 leaves this at 0 until it is assigned itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property Afrekengewicht() As Double
            Get
                Return Me.afrekengewichtField
            End Get
            Set
                Me.afrekengewichtField = value
                Me.RaisePropertyChanged("Afrekengewicht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property Afkeurgewicht() As Double
            Get
                Return Me.afkeurgewichtField
            End Get
            Set
                Me.afkeurgewichtField = value
                Me.RaisePropertyChanged("Afkeurgewicht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property VWAAfkeurgewicht() As Double
            Get
                Return Me.vWAAfkeurgewichtField
            End Get
            Set
                Me.vWAAfkeurgewichtField = value
                Me.RaisePropertyChanged("VWAAfkeurgewicht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property Diersoort() As String
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
                Me.RaisePropertyChanged("Diersoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property Kleurcode() As String
            Get
                Return Me.kleurcodeField
            End Get
            Set
                Me.kleurcodeField = value
                Me.RaisePropertyChanged("Kleurcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property Bevleesdheid() As String
            Get
                Return Me.bevleesdheidField
            End Get
            Set
                Me.bevleesdheidField = value
                Me.RaisePropertyChanged("Bevleesdheid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property Bevetting() As String
            Get
                Return Me.bevettingField
            End Get
            Set
                Me.bevettingField = value
                Me.RaisePropertyChanged("Bevetting")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property RVV_aanvoercode() As String
            Get
                Return Me.rVV_aanvoercodeField
            End Get
            Set
                Me.rVV_aanvoercodeField = value
                Me.RaisePropertyChanged("RVV_aanvoercode")
            End Set
        End Property
        
        ''' <summary>
        ''' Always present in the output. An unset value is written as false, and on reading an
        ''' absent element also leaves False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property BSEtest() As Boolean
            Get
                Return Me.bSEtestField
            End Get
            Set
                Me.bSEtestField = value
                Me.RaisePropertyChanged("BSEtest")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property AfwijkingID() As String
            Get
                Return Me.afwijkingIDField
            End Get
            Set
                Me.afwijkingIDField = value
                Me.RaisePropertyChanged("AfwijkingID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property Afwijkingomschrijving() As String
            Get
                Return Me.afwijkingomschrijvingField
            End Get
            Set
                Me.afwijkingomschrijvingField = value
                Me.RaisePropertyChanged("Afwijkingomschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property Slachtwijze() As String
            Get
                Return Me.slachtwijzeField
            End Get
            Set
                Me.slachtwijzeField = value
                Me.RaisePropertyChanged("Slachtwijze")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property Opmerking() As String
            Get
                Return Me.opmerkingField
            End Get
            Set
                Me.opmerkingField = value
                Me.RaisePropertyChanged("Opmerking")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an Afkeurorganen container with one child per Afkeurorgaan. An empty array
        ''' gives an empty container, while Nothing gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=44)>  _
        Public Property Afkeurorganen() As Afkeurorgaan()
            Get
                Return Me.afkeurorganenField
            End Get
            Set
                Me.afkeurorganenField = value
                Me.RaisePropertyChanged("Afkeurorganen")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional integer code; Kwaliteitomschrijving beside it is a separate string, and nothing
        ''' keeps the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property Kwaliteitcode() As System.Nullable(Of Integer)
            Get
                Return Me.kwaliteitcodeField
            End Get
            Set
                Me.kwaliteitcodeField = value
                Me.RaisePropertyChanged("Kwaliteitcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property Kwaliteitomschrijving() As String
            Get
                Return Me.kwaliteitomschrijvingField
            End Get
            Set
                Me.kwaliteitomschrijvingField = value
                Me.RaisePropertyChanged("Kwaliteitomschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property Barcode() As String
            Get
                Return Me.barcodeField
            End Get
            Set
                Me.barcodeField = value
                Me.RaisePropertyChanged("Barcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
        Public Property Werknummer() As String
            Get
                Return Me.werknummerField
            End Get
            Set
                Me.werknummerField = value
                Me.RaisePropertyChanged("Werknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property RelatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("RelatienummerHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property UBNActueel() As String
            Get
                Return Me.uBNActueelField
            End Get
            Set
                Me.uBNActueelField = value
                Me.RaisePropertyChanged("UBNActueel")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, so an unknown birth date is written as a nil element instead of Date.MinValue,
        ''' unlike Ritdatum and Slachtdatum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
        Public Property Geboortedatum() As System.Nullable(Of Date)
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
                Me.RaisePropertyChanged("Geboortedatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
        Public Property Haarkleur() As String
            Get
                Return Me.haarkleurField
            End Get
            Set
                Me.haarkleurField = value
                Me.RaisePropertyChanged("Haarkleur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property Sexe() As String
            Get
                Return Me.sexeField
            End Get
            Set
                Me.sexeField = value
                Me.RaisePropertyChanged("Sexe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property ID_Moederlandcode() As String
            Get
                Return Me.iD_MoederlandcodeField
            End Get
            Set
                Me.iD_MoederlandcodeField = value
                Me.RaisePropertyChanged("ID_Moederlandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
        Public Property ID_Moederlevensnr() As String
            Get
                Return Me.iD_MoederlevensnrField
            End Get
            Set
                Me.iD_MoederlevensnrField = value
                Me.RaisePropertyChanged("ID_Moederlevensnr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
        Public Property HerkomstLand() As String
            Get
                Return Me.herkomstLandField
            End Get
            Set
                Me.herkomstLandField = value
                Me.RaisePropertyChanged("HerkomstLand")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=57)>  _
        Public Property OorsprongLand() As String
            Get
                Return Me.oorsprongLandField
            End Get
            Set
                Me.oorsprongLandField = value
                Me.RaisePropertyChanged("OorsprongLand")
            End Set
        End Property
        
        ''' <summary>
        ''' Importdatum and Einddatum are optional and unrelated to each other in code. RedenEinde
        ''' is a plain string and is not tied to Einddatum being set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
        Public Property Importdatum() As System.Nullable(Of Date)
            Get
                Return Me.importdatumField
            End Get
            Set
                Me.importdatumField = value
                Me.RaisePropertyChanged("Importdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
        Public Property Einddatum() As System.Nullable(Of Date)
            Get
                Return Me.einddatumField
            End Get
            Set
                Me.einddatumField = value
                Me.RaisePropertyChanged("Einddatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
        Public Property RedenEinde() As String
            Get
                Return Me.redenEindeField
            End Get
            Set
                Me.redenEindeField = value
                Me.RaisePropertyChanged("RedenEinde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
        Public Property HerkomstUBN() As String
            Get
                Return Me.herkomstUBNField
            End Get
            Set
                Me.herkomstUBNField = value
                Me.RaisePropertyChanged("HerkomstUBN")
            End Set
        End Property
        
        ''' <summary>
        ''' Each KDSBevinding item is written with Code, then Omschrijving. Two findings give a
        ''' KDSBevindingen container with two child elements, each holding those two strings.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=62)>  _
        Public Property KDSBevindingen() As KDSBevinding()
            Get
                Return Me.kDSBevindingenField
            End Get
            Set
                Me.kDSBevindingenField = value
                Me.RaisePropertyChanged("KDSBevindingen")
            End Set
        End Property
        
        ''' <summary>
        ''' Each item carries its own IsToegepast flag, which is written even when false, so every
        ''' entry in the container has all three child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=63)>  _
        Public Property Kwaliteitssystemen() As Kwaliteitssysteem()
            Get
                Return Me.kwaliteitssystemenField
            End Get
            Set
                Me.kwaliteitssystemenField = value
                Me.RaisePropertyChanged("Kwaliteitssystemen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=64)>  _
        Public Property NvwaOnderzoekreden() As String
            Get
                Return Me.nvwaOnderzoekredenField
            End Get
            Set
                Me.nvwaOnderzoekredenField = value
                Me.RaisePropertyChanged("NvwaOnderzoekreden")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 65 makes Klant the last element of the record; a new property appended after it
        ''' would take Order 66.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=65)>  _
        Public Property Klant() As Organisation
            Get
                Return Me.klantField
            End Get
            Set
                Me.klantField = value
                Me.RaisePropertyChanged("Klant")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all 66 properties. Handlers distinguish them by the name in
        ''' PropertyChangedEventArgs.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' XmlSerializer fills a new instance through the public setters, so deserializing calls
        ''' this once per element read. Because no handler is attached to the fresh object yet,
        ''' those calls have no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
