Namespace ref.nl.calvador.veevolgsysteem
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Partial Public Class AnimalInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One animal record. Each private field backs exactly one property of the same name. Each
        ''' property setter raises PropertyChanged under that property's own name. Fields start at
        ''' their type defaults: Nothing for strings, objects, arrays and Nullable values; 0 or
        ''' False for plain Integer and Boolean.
        ''' </summary>
        Private dierExternIDField As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain Integer, unlike the Nullable dierExternIDField above it, so a new record holds 0
        ''' here and nothing tells an unassigned ID apart from a real 0.
        ''' </summary>
        Private veeVolgDierIDField As Integer
        
        ''' <summary>
        ''' Assigning this field directly from code inside the class would skip the ItemID
        ''' notification; only the property setter raises it.
        ''' </summary>
        Private itemIDField As Integer
        
        ''' <summary>
        ''' IDLand and iDLevensnummerField are two separate strings; nothing in this class checks
        ''' their format or keeps them consistent with each other.
        ''' </summary>
        Private iDLandField As String
        
        Private iDLevensnummerField As String
        
        ''' <summary>
        ''' Processed and Deleted are independent flags; this class never sets either one itself, so
        ''' a record can hold both as True at once.
        ''' </summary>
        Private processedField As Boolean
        
        Private deletedField As Boolean
        
        ''' <summary>
        ''' Nothing here means no InformationType was given, which differs from the zero value a
        ''' plain enum field would default to.
        ''' </summary>
        Private informatieTypeField As Global.System.Nullable(Of BrireTix.ref.nl.calvador.veevolgsysteem.InformationType)
        
        ''' <summary>
        ''' The eight Organisation fields are each set on their own; nothing stops the same
        ''' Organisation value from being stored as, say, both Herkomst and Bestemming.
        ''' </summary>
        Private grossierField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        Private diersoortcodeField As String
        
        Private diersoortomschrijvingField As String
        
        ''' <summary>
        ''' Nullable, so a ride number of 0 and no ride number stay distinct, unlike itemIDField.
        ''' </summary>
        Private ritnummerField As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Date values carry a Kind, and XmlSerializer writes a Nullable Date element as a full
        ''' date and time whose offset text depends on that Kind, so Utc, Local and Unspecified
        ''' values of the same clock time produce different text.
        ''' </summary>
        Private ritdatumField As Global.System.Nullable(Of Date)
        
        Private transporteurField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        ''' <summary>
        ''' Truck and trailer plates in kentekenTruckField and kentekenAanhangerField are stored
        ''' exactly as given; the setters neither trim nor change case.
        ''' </summary>
        Private kentekenTruckField As String
        
        Private kentekenAanhangerField As String
        
        ''' <summary>
        ''' The numeric code here and vervoerswijzenaamField are set separately, so changing one
        ''' does not update the other.
        ''' </summary>
        Private vervoerswijzecodeField As Global.System.Nullable(Of Integer)
        
        Private vervoerswijzenaamField As String
        
        Private aanvoerbonField As String
        
        Private leverancierField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        ''' <summary>
        ''' Unlike vervoerswijzecodeField this code is a String, so leading zeros survive and
        ''' comparisons against it are text comparisons, where "01" and "1" differ.
        ''' </summary>
        Private aanvoerwijzecodeField As String
        
        Private aanvoerwijzenaamField As String
        
        ''' <summary>
        ''' Load and unload times are not checked against each other; a lostijdstipField earlier
        ''' than laadtijdstipField is stored as is.
        ''' </summary>
        Private laadtijdstipField As Global.System.Nullable(Of Date)
        
        Private lostijdstipField As Global.System.Nullable(Of Date)
        
        Private herkomstField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        Private bestemmingField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        Private klantField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        Private doodAangevoerdField As Boolean
        
        Private aanvoerOpmerkingenField As String
        
        Private slachterijField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        Private slachtdatumField As Global.System.Nullable(Of Date)
        
        Private slachtvolgnrField As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Weights are stored without a range check, so negative values, NaN and infinities all
        ''' pass through the setter unchanged.
        ''' </summary>
        Private basisgewichtField As Global.System.Nullable(Of Double)
        
        Private tarragewichtField As Global.System.Nullable(Of Double)
        
        ''' <summary>
        ''' No weight is derived from another here; for example afrekengewichtField is not computed
        ''' from basisgewichtField minus tarragewichtField, each is set on its own.
        ''' </summary>
        Private cBSgewichtField As Global.System.Nullable(Of Double)
        
        Private afrekengewichtField As Global.System.Nullable(Of Double)
        
        Private afkeurgewichtField As Global.System.Nullable(Of Double)
        
        Private diersoortField As String
        
        Private kleurcodeField As String
        
        Private bevleesdheidField As String
        
        Private bevettingField As String
        
        Private rVV_aanvoercodeField As String
        
        ''' <summary>
        ''' Nothing is the starting value, so a new record reports no BSE test result rather than
        ''' False.
        ''' </summary>
        Private bSEtestField As Global.System.Nullable(Of Boolean)
        
        Private afwijkingIDField As String
        
        Private afwijkingomschrijvingField As String
        
        Private slachtwijzeField As String
        
        Private opmerkingField As String
        
        Private afkeurorganenField() As BrireTix.ref.nl.calvador.veevolgsysteem.Afkeurorgaan
        
        Private marktVolgnummerField As Global.System.Nullable(Of Integer)
        
        Private werknummerField As String
        
        Private relatienummerHouderField As String
        
        Private uBNActueelField As String
        
        ''' <summary>
        ''' Birth, end and calving dates are not checked against each other; a geboortedatumField
        ''' later than einddatumField is stored without complaint.
        ''' </summary>
        Private geboortedatumField As Global.System.Nullable(Of Date)
        
        Private haarkleurField As String
        
        Private sexeField As String
        
        ''' <summary>
        ''' The mother's country code and life number mirror IDLand and IDLevensnummer in shape but
        ''' are separate fields with no link to another AnimalInfo.
        ''' </summary>
        Private iD_MoederlandcodeField As String
        
        Private iD_MoederlevensnrField As String
        
        Private herkomstLandField As String
        
        Private oorsprongLandField As String
        
        Private importdatumField As Global.System.Nullable(Of Date)
        
        Private einddatumField As Global.System.Nullable(Of Date)
        
        Private redenEindeField As String
        
        Private herkomstUBNField As String
        
        Private inseminatieTypeField As String
        
        ''' <summary>
        ''' Start and end of insemination are two independent Nullable Dates; either may be Nothing
        ''' while the other holds a value.
        ''' </summary>
        Private inseminatieStartdatumField As Global.System.Nullable(Of Date)
        
        Private inseminatieEinddatumField As Global.System.Nullable(Of Date)
        
        Private kalfDatumField As Global.System.Nullable(Of Date)
        
        Private blauwtongGoedgekeurdField As Global.System.Nullable(Of Boolean)
        
        Private levendGewichtField As Global.System.Nullable(Of Double)
        
        Private prijsKgField As Global.System.Nullable(Of Double)
        
        Private prijsStukField As Global.System.Nullable(Of Double)
        
        ''' <summary>
        ''' Nullable enum like informatieTypeField; Nothing means no price type, not the enum's zero
        ''' value.
        ''' </summary>
        Private prijstypeField As Global.System.Nullable(Of BrireTix.ref.nl.calvador.veevolgsysteem.PrijsType)
        
        ''' <summary>
        ''' Ride references are assigned as given; ritVanafHerkomstField and
        ''' ritVanafVerzamelplaatsField are independent and may hold the same Ride.
        ''' </summary>
        Private ritVanafHerkomstField As BrireTix.ref.nl.calvador.veevolgsysteem.Ride
        
        Private verzamelplaatsField As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
        
        Private ritVanafVerzamelplaatsField As BrireTix.ref.nl.calvador.veevolgsysteem.Ride
        
        ''' <summary>
        ''' IsNullable:=True writes Nothing as an element marked xsi:nil instead of leaving the
        ''' element out, and a nil element reads back as Nothing. Every Nullable property in this
        ''' class follows this rule. Nothing and 0 therefore remain distinct on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property DierExternID() As Global.System.Nullable(Of Integer)
            Get
                ' For example, Nothing is written as <DierExternID xsi:nil="true" /> and 0 as
                ' <DierExternID>0</DierExternID>, and each reads back to what was written.
                Return Me.dierExternIDField
            End Get
            Set
                ' Setters assign and raise without comparing, so assigning the value already held
                ' still raises PropertyChanged. XmlSerializer also fills the object through these
                ' setters, so reading a record runs one set per element present.
                Me.dierExternIDField = value
                ' XmlSerializer creates the object itself before calling these setters, so only
                ' handlers attached during construction can see the notifications raised by a
                ' read.
                Me.RaisePropertyChanged("DierExternID")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order values 0 to 74 fix the element sequence written and expected for this type.
        ''' XmlSerializer requires an Order on every serialized member once any member has one. A
        ''' new property therefore needs its own number, and renumbering changes the element order
        ''' on the wire. Integer cannot be Nothing, so this element is always written. If it is
        ''' missing on read, the property stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property VeeVolgDierID() As Integer
            Get
                Return Me.veeVolgDierIDField
            End Get
            Set
                Me.veeVolgDierIDField = value
                ' Raises under VeeVolgDierID even when set to the 0 it already holds, for example
                ' during a read of a document containing <VeeVolgDierID>0</VeeVolgDierID>.
                Me.RaisePropertyChanged("VeeVolgDierID")
            End Set
        End Property
        
        ''' <summary>
        ''' ItemID and VeeVolgDierID are both plain Integers with no link between them in this
        ''' class; setting one raises only its own name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ItemID() As Integer
            Get
                Return Me.itemIDField
            End Get
            Set
                Me.itemIDField = value
                Me.RaisePropertyChanged("ItemID")
            End Set
        End Property
        
        ''' <summary>
        ''' String properties here carry no IsNullable. Nothing is left out of the output entirely,
        ''' while an empty string is written as an empty element. A missing element reads back as
        ''' Nothing, not as an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IDLand() As String
            Get
                Return Me.iDLandField
            End Get
            Set
                Me.iDLandField = value
                Me.RaisePropertyChanged("IDLand")
            End Set
        End Property
        
        ''' <summary>
        ''' Written right after IDLand, Orders 3 and 4. For example, IDLand set to an empty string
        ''' with IDLevensnummer left Nothing writes one empty &lt;IDLand /&gt; element and no
        ''' IDLevensnummer element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        ''' Boolean cannot be Nothing, so this element is always written, and a missing element
        ''' reads as False. Deleted and DoodAangevoerd behave the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Processed() As Boolean
            Get
                Return Me.processedField
            End Get
            Set
                Me.processedField = value
                ' A handler for Processed runs before this setter returns; if that handler sets
                ' Processed again, the setter is re-entered and raises a second time.
                Me.RaisePropertyChanged("Processed")
            End Set
        End Property
        
        ''' <summary>
        ''' Deleted is only a flag on the record; setting it True removes nothing from the
        ''' Afkeurorganen array or any other field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Deleted() As Boolean
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
                Me.RaisePropertyChanged("Deleted")
            End Set
        End Property
        
        ''' <summary>
        ''' Element text that matches no member of InformationType makes XmlSerializer fail the
        ''' whole read rather than fall back to Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property InformatieType() As Global.System.Nullable(Of BrireTix.ref.nl.calvador.veevolgsysteem.InformationType)
            Get
                ' Returns Nothing both for a new record and for a nil element; HasValue separates
                ' those cases from a set member, not from each other.
                Return Me.informatieTypeField
            End Get
            Set
                Me.informatieTypeField = value
                Me.RaisePropertyChanged("InformatieType")
            End Set
        End Property
        
        ''' <summary>
        ''' Organisation references are left out of the output when Nothing. Assigning a different
        ''' Organisation raises Grossier. Changes made to the fields of the Organisation already
        ''' held raise nothing on this record. The same applies to Transporteur, Leverancier,
        ''' Herkomst, Bestemming, Klant, Slachterij and Verzamelplaats.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Grossier() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                ' Returns the Organisation held, or Nothing if none was assigned or the element
                ' was absent on read; callers must test for Nothing before reading its fields.
                Return Me.grossierField
            End Get
            Set
                Me.grossierField = value
                Me.RaisePropertyChanged("Grossier")
            End Set
        End Property
        
        ''' <summary>
        ''' Diersoortcode and Diersoortomschrijving, Orders 9 and 10, are independent strings; the
        ''' description does not follow when the code changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property Diersoortcode() As String
            Get
                Return Me.diersoortcodeField
            End Get
            Set
                Me.diersoortcodeField = value
                Me.RaisePropertyChanged("Diersoortcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
        ''' Ritnummer and Ritdatum are Nullable and written as nil when Nothing, while Transporteur,
        ''' next at Order 13, is left out entirely when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Ritnummer() As Global.System.Nullable(Of Integer)
            Get
                Return Me.ritnummerField
            End Get
            Set
                Me.ritnummerField = value
                Me.RaisePropertyChanged("Ritnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property Ritdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.ritdatumField
            End Get
            Set
                Me.ritdatumField = value
                Me.RaisePropertyChanged("Ritdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property Transporteur() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.transporteurField
            End Get
            Set
                Me.transporteurField = value
                Me.RaisePropertyChanged("Transporteur")
            End Set
        End Property
        
        ''' <summary>
        ''' KentekenTruck and KentekenAanhanger, Orders 14 and 15, are left out of the output when
        ''' Nothing, so a truck without a trailer writes no KentekenAanhanger element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property KentekenTruck() As String
            Get
                Return Me.kentekenTruckField
            End Get
            Set
                Me.kentekenTruckField = value
                Me.RaisePropertyChanged("KentekenTruck")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' For example, a Vervoerswijzecode of Nothing writes a nil element while a
        ''' Vervoerswijzenaam of Nothing, next at Order 17, writes nothing, so the pair can be half
        ''' present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property Vervoerswijzecode() As Global.System.Nullable(Of Integer)
            Get
                Return Me.vervoerswijzecodeField
            End Get
            Set
                Me.vervoerswijzecodeField = value
                Me.RaisePropertyChanged("Vervoerswijzecode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property Vervoerswijzenaam() As String
            Get
                Return Me.vervoerswijzenaamField
            End Get
            Set
                Me.vervoerswijzenaamField = value
                Me.RaisePropertyChanged("Vervoerswijzenaam")
            End Set
        End Property
        
        ''' <summary>
        ''' Aanvoerbon is held as text; nothing here parses it or checks that it is unique across
        ''' records.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property Aanvoerbon() As String
            Get
                Return Me.aanvoerbonField
            End Get
            Set
                Me.aanvoerbonField = value
                Me.RaisePropertyChanged("Aanvoerbon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property Leverancier() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.leverancierField
            End Get
            Set
                Me.leverancierField = value
                Me.RaisePropertyChanged("Leverancier")
            End Set
        End Property
        
        ''' <summary>
        ''' Aanvoerwijzecode is a String element, so on read any text is accepted, whereas a
        ''' Vervoerswijzecode element whose text is not a valid integer fails the read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property Aanvoerwijzecode() As String
            Get
                Return Me.aanvoerwijzecodeField
            End Get
            Set
                Me.aanvoerwijzecodeField = value
                Me.RaisePropertyChanged("Aanvoerwijzecode")
            End Set
        End Property
        
        ''' <summary>
        ''' Aanvoerwijzenaam is set apart from Aanvoerwijzecode; this class keeps no table mapping
        ''' one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
        ''' Laadtijdstip, Lostijdstip and Ritdatum all use the same Nullable Date type and so the
        ''' same written format; nothing here strips the time part from any of them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property Laadtijdstip() As Global.System.Nullable(Of Date)
            Get
                Return Me.laadtijdstipField
            End Get
            Set
                Me.laadtijdstipField = value
                Me.RaisePropertyChanged("Laadtijdstip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Lostijdstip() As Global.System.Nullable(Of Date)
            Get
                Return Me.lostijdstipField
            End Get
            Set
                Me.lostijdstipField = value
                Me.RaisePropertyChanged("Lostijdstip")
            End Set
        End Property
        
        ''' <summary>
        ''' Herkomst, Bestemming and Klant, Orders 24 to 26, are three separate Organisation slots;
        ''' assigning one raises only that property's name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property Herkomst() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.herkomstField
            End Get
            Set
                Me.herkomstField = value
                Me.RaisePropertyChanged("Herkomst")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property Bestemming() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.bestemmingField
            End Get
            Set
                Me.bestemmingField = value
                Me.RaisePropertyChanged("Bestemming")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property Klant() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.klantField
            End Get
            Set
                Me.klantField = value
                Me.RaisePropertyChanged("Klant")
            End Set
        End Property
        
        ''' <summary>
        ''' DoodAangevoerd is independent of the weight fields; a True value here clears or blocks
        ''' no other property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property DoodAangevoerd() As Boolean
            Get
                Return Me.doodAangevoerdField
            End Get
            Set
                Me.doodAangevoerdField = value
                Me.RaisePropertyChanged("DoodAangevoerd")
            End Set
        End Property
        
        ''' <summary>
        ''' AanvoerOpmerkingen at Order 28 and Opmerking at Order 46 are two distinct free-text
        ''' elements; text written to one never appears in the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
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
        ''' Written at Order 29 right after AanvoerOpmerkingen; because each element is matched by
        ''' name, a Nothing value here drops only this element and leaves the others unaffected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property Slachterij() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.slachterijField
            End Get
            Set
                Me.slachterijField = value
                Me.RaisePropertyChanged("Slachterij")
            End Set
        End Property
        
        ''' <summary>
        ''' Slachtdatum and Slachtvolgnr are Nullable; for example a slaughter sequence number of 0
        ''' is written as &lt;Slachtvolgnr&gt;0&lt;/Slachtvolgnr&gt;, not as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property Slachtdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
                Me.RaisePropertyChanged("Slachtdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property Slachtvolgnr() As Global.System.Nullable(Of Integer)
            Get
                Return Me.slachtvolgnrField
            End Get
            Set
                Me.slachtvolgnrField = value
                Me.RaisePropertyChanged("Slachtvolgnr")
            End Set
        End Property
        
        ''' <summary>
        ''' Weights are Nullable(Of Double), so an unrecorded weight stays Nothing and is written as
        ''' nil. Code that sums or compares weights must test HasValue first. Reading .Value on
        ''' Nothing throws InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property Basisgewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.basisgewichtField
            End Get
            Set
                Me.basisgewichtField = value
                Me.RaisePropertyChanged("Basisgewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' Because a Nothing weight is written as a nil element, a reader sees the Tarragewicht
        ''' element present either way and must check for nil rather than for absence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property Tarragewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.tarragewichtField
            End Get
            Set
                Me.tarragewichtField = value
                Me.RaisePropertyChanged("Tarragewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes Double values as culture-invariant text, so the decimal separator
        ''' is a point regardless of the machine's regional settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property CBSgewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.cBSgewichtField
            End Get
            Set
                Me.cBSgewichtField = value
                Me.RaisePropertyChanged("CBSgewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, an Afrekengewicht of 250.3 is written as
        ''' &lt;Afrekengewicht&gt;250.3&lt;/Afrekengewicht&gt;; a Double may not hold a decimal
        ''' fraction exactly, so code that compares weights should allow a small tolerance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property Afrekengewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.afrekengewichtField
            End Get
            Set
                Me.afrekengewichtField = value
                Me.RaisePropertyChanged("Afrekengewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' Afkeurgewicht is not tied to the Afkeurorganen array; an empty array does not reset it
        ''' and entries added there do not change it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property Afkeurgewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.afkeurgewichtField
            End Get
            Set
                Me.afkeurgewichtField = value
                Me.RaisePropertyChanged("Afkeurgewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' Diersoort at Order 37 is a separate string from Diersoortcode and Diersoortomschrijving;
        ''' none of the three is derived from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property Diersoort() As String
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
                Me.RaisePropertyChanged("Diersoort")
            End Set
        End Property
        
        ''' <summary>
        ''' Kleurcode, Bevleesdheid and Bevetting, Orders 38 to 40, are free strings; no list of
        ''' allowed codes is enforced on set or on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property Kleurcode() As String
            Get
                Return Me.kleurcodeField
            End Get
            Set
                Me.kleurcodeField = value
                Me.RaisePropertyChanged("Kleurcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property Bevleesdheid() As String
            Get
                Return Me.bevleesdheidField
            End Get
            Set
                Me.bevleesdheidField = value
                Me.RaisePropertyChanged("Bevleesdheid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property Bevetting() As String
            Get
                Return Me.bevettingField
            End Get
            Set
                Me.bevettingField = value
                Me.RaisePropertyChanged("Bevetting")
            End Set
        End Property
        
        ''' <summary>
        ''' RVV_aanvoercode keeps its underscore in both the property and the element name, since
        ''' XmlElement gives no other name here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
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
        ''' Three states come through here: Nothing (nil element), True and False. A test such as If
        ''' BSEtest = True treats Nothing like False. BlauwtongGoedgekeurd has the same three
        ''' states.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property BSEtest() As Global.System.Nullable(Of Boolean)
            Get
                Return Me.bSEtestField
            End Get
            Set
                Me.bSEtestField = value
                Me.RaisePropertyChanged("BSEtest")
            End Set
        End Property
        
        ''' <summary>
        ''' AfwijkingID is a String, not an Integer, so an ID is compared as text and may hold
        ''' values that are not numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property AfwijkingID() As String
            Get
                Return Me.afwijkingIDField
            End Get
            Set
                Me.afwijkingIDField = value
                Me.RaisePropertyChanged("AfwijkingID")
            End Set
        End Property
        
        ''' <summary>
        ''' Afwijkingomschrijving is not looked up from AfwijkingID; both must be set to stay in
        ''' step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property Afwijkingomschrijving() As String
            Get
                Return Me.afwijkingomschrijvingField
            End Get
            Set
                Me.afwijkingomschrijvingField = value
                Me.RaisePropertyChanged("Afwijkingomschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property Slachtwijze() As String
            Get
                Return Me.slachtwijzeField
            End Get
            Set
                Me.slachtwijzeField = value
                Me.RaisePropertyChanged("Slachtwijze")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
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
        ''' XmlArray writes one wrapper element named Afkeurorganen, holding one Afkeurorgaan
        ''' element per entry. An array of Nothing writes no wrapper at all. An empty array writes
        ''' an empty wrapper. On read, a missing wrapper leaves Nothing and an empty wrapper gives a
        ''' zero-length array, so callers must handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=47)>  _
        Public Property Afkeurorganen() As Afkeurorgaan()
            Get
                Return Me.afkeurorganenField
            End Get
            Set
                ' The array reference is stored as passed in. Changing or replacing an entry
                ' inside the existing array raises no notification. Only assigning a different
                ' array raises Afkeurorganen.
                Me.afkeurorganenField = value
                Me.RaisePropertyChanged("Afkeurorganen")
            End Set
        End Property
        
        ''' <summary>
        ''' MarktVolgnummer at Order 48 follows the Afkeurorganen wrapper at 47, so the wrapper,
        ''' when present, is written after Opmerking and before MarktVolgnummer whenever those are
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
        Public Property MarktVolgnummer() As Global.System.Nullable(Of Integer)
            Get
                Return Me.marktVolgnummerField
            End Get
            Set
                Me.marktVolgnummerField = value
                Me.RaisePropertyChanged("MarktVolgnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Werknummer, RelatienummerHouder and UBNActueel are stored as text as given, so
        ''' numeric-looking values keep any leading zeros.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property Werknummer() As String
            Get
                Return Me.werknummerField
            End Get
            Set
                Me.werknummerField = value
                Me.RaisePropertyChanged("Werknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property RelatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("RelatienummerHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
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
        ''' Geboortedatum is written as nil when unknown; nothing here computes an age from it or
        ''' compares it with Einddatum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property Geboortedatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
                Me.RaisePropertyChanged("Geboortedatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Haarkleur and Kleurcode at Order 38 are separate strings; nothing links one to the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property Haarkleur() As String
            Get
                Return Me.haarkleurField
            End Get
            Set
                Me.haarkleurField = value
                Me.RaisePropertyChanged("Haarkleur")
            End Set
        End Property
        
        ''' <summary>
        ''' Sexe is a free string with no enum behind it, so the setter accepts any text and on read
        ''' any element text is kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property Sexe() As String
            Get
                Return Me.sexeField
            End Get
            Set
                Me.sexeField = value
                Me.RaisePropertyChanged("Sexe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
        Public Property ID_Moederlandcode() As String
            Get
                Return Me.iD_MoederlandcodeField
            End Get
            Set
                Me.iD_MoederlandcodeField = value
                Me.RaisePropertyChanged("ID_Moederlandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
        Public Property ID_Moederlevensnr() As String
            Get
                Return Me.iD_MoederlevensnrField
            End Get
            Set
                Me.iD_MoederlevensnrField = value
                Me.RaisePropertyChanged("ID_Moederlevensnr")
            End Set
        End Property
        
        ''' <summary>
        ''' HerkomstLand and OorsprongLand, Orders 57 and 58, are two separate country strings that
        ''' may differ; neither is filled from the other or from IDLand.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=57)>  _
        Public Property HerkomstLand() As String
            Get
                Return Me.herkomstLandField
            End Get
            Set
                Me.herkomstLandField = value
                Me.RaisePropertyChanged("HerkomstLand")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
        Public Property OorsprongLand() As String
            Get
                Return Me.oorsprongLandField
            End Get
            Set
                Me.oorsprongLandField = value
                Me.RaisePropertyChanged("OorsprongLand")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
        Public Property Importdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.importdatumField
            End Get
            Set
                Me.importdatumField = value
                Me.RaisePropertyChanged("Importdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
        Public Property Einddatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.einddatumField
            End Get
            Set
                Me.einddatumField = value
                Me.RaisePropertyChanged("Einddatum")
            End Set
        End Property
        
        ''' <summary>
        ''' RedenEinde is a separate string; setting Einddatum to Nothing does not clear it, so a
        ''' reason can remain without an end date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
        Public Property RedenEinde() As String
            Get
                Return Me.redenEindeField
            End Get
            Set
                Me.redenEindeField = value
                Me.RaisePropertyChanged("RedenEinde")
            End Set
        End Property
        
        ''' <summary>
        ''' HerkomstUBN, a String, is unrelated in this class to the Herkomst Organisation at Order
        ''' 24; each is set on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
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
        ''' InseminatieType is free text; its presence does not require InseminatieStartdatum or
        ''' InseminatieEinddatum to have values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=63)>  _
        Public Property InseminatieType() As String
            Get
                Return Me.inseminatieTypeField
            End Get
            Set
                Me.inseminatieTypeField = value
                Me.RaisePropertyChanged("InseminatieType")
            End Set
        End Property
        
        ''' <summary>
        ''' InseminatieStartdatum may be later than InseminatieEinddatum; the setters store either
        ''' date without checking the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
        Public Property InseminatieStartdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.inseminatieStartdatumField
            End Get
            Set
                Me.inseminatieStartdatumField = value
                Me.RaisePropertyChanged("InseminatieStartdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
        Public Property InseminatieEinddatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.inseminatieEinddatumField
            End Get
            Set
                Me.inseminatieEinddatumField = value
                Me.RaisePropertyChanged("InseminatieEinddatum")
            End Set
        End Property
        
        ''' <summary>
        ''' KalfDatum is one Nullable Date, so a record holds at most one calving date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
        Public Property KalfDatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.kalfDatumField
            End Get
            Set
                Me.kalfDatumField = value
                Me.RaisePropertyChanged("KalfDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
        Public Property BlauwtongGoedgekeurd() As Global.System.Nullable(Of Boolean)
            Get
                Return Me.blauwtongGoedgekeurdField
            End Get
            Set
                Me.blauwtongGoedgekeurdField = value
                Me.RaisePropertyChanged("BlauwtongGoedgekeurd")
            End Set
        End Property
        
        ''' <summary>
        ''' LevendGewicht is stored separately from the slaughter weights at Orders 32 to 36; none
        ''' of them is derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
        Public Property LevendGewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.levendGewichtField
            End Get
            Set
                Me.levendGewichtField = value
                Me.RaisePropertyChanged("LevendGewicht")
            End Set
        End Property
        
        ''' <summary>
        ''' Price fields can be Nothing independently of each other and of Prijstype. Nothing here
        ''' ties PrijsKg or PrijsStuk to the Prijstype value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
        Public Property PrijsKg() As Global.System.Nullable(Of Double)
            Get
                Return Me.prijsKgField
            End Get
            Set
                Me.prijsKgField = value
                Me.RaisePropertyChanged("PrijsKg")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, PrijsKg 2.5 with PrijsStuk Nothing writes
        ''' &lt;PrijsKg&gt;2.5&lt;/PrijsKg&gt; and a nil PrijsStuk element; no total price is
        ''' computed from LevendGewicht or any weight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
        Public Property PrijsStuk() As Global.System.Nullable(Of Double)
            Get
                Return Me.prijsStukField
            End Get
            Set
                Me.prijsStukField = value
                Me.RaisePropertyChanged("PrijsStuk")
            End Set
        End Property
        
        ''' <summary>
        ''' As with InformatieType, text that matches no PrijsType member fails the read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
        Public Property Prijstype() As Global.System.Nullable(Of BrireTix.ref.nl.calvador.veevolgsysteem.PrijsType)
            Get
                ' Returns Nothing when no price type was set; a caller that branches on the enum
                ' must handle that case before comparing with a member.
                Return Me.prijstypeField
            End Get
            Set
                Me.prijstypeField = value
                Me.RaisePropertyChanged("Prijstype")
            End Set
        End Property
        
        ''' <summary>
        ''' A Ride reference follows the same omit-when-Nothing and replace-only notification rules
        ''' as the Organisation properties. RitVanafVerzamelplaats behaves the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=72)>  _
        Public Property RitVanafHerkomst() As BrireTix.ref.nl.calvador.veevolgsysteem.Ride
            Get
                Return Me.ritVanafHerkomstField
            End Get
            Set
                Me.ritVanafHerkomstField = value
                Me.RaisePropertyChanged("RitVanafHerkomst")
            End Set
        End Property
        
        ''' <summary>
        ''' Verzamelplaats sits between the two Ride properties at Order 73, so its element is
        ''' written after RitVanafHerkomst and before RitVanafVerzamelplaats.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=73)>  _
        Public Property Verzamelplaats() As BrireTix.ref.nl.calvador.veevolgsysteem.Organisation
            Get
                Return Me.verzamelplaatsField
            End Get
            Set
                Me.verzamelplaatsField = value
                Me.RaisePropertyChanged("Verzamelplaats")
            End Set
        End Property
        
        ''' <summary>
        ''' RitVanafVerzamelplaats at Order 74 is the last element this type writes; a new member
        ''' added after it would take Order 75.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=74)>  _
        Public Property RitVanafVerzamelplaats() As BrireTix.ref.nl.calvador.veevolgsysteem.Ride
            Get
                Return Me.ritVanafVerzamelplaatsField
            End Get
            Set
                Me.ritVanafVerzamelplaatsField = value
                Me.RaisePropertyChanged("RitVanafVerzamelplaats")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create the PropertyChangedEvent field that
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this with its own name as a string literal. The string
        ''' must match the property name exactly. A renamed property whose literal is not updated
        ''' still compiles, but bound listeners then receive a name they do not recognise and stop
        ''' refreshing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list to a local before testing it. PropertyChangedEvent is the
            ' hidden field Visual Basic creates for the event below. Reading that field once keeps
            ' the Nothing test and the call on the same delegate, even if another thread removes
            ' the last handler in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the event field is Nothing, so a set with nobody listening only
            ' stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter. The field
                ' already holds the new value at that point, so a handler reading the property
                ' sees it. An exception thrown by a handler leaves the setter, but the new value
                ' stays stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Partial Public Class Afkeurorgaan
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One rejected-organ entry inside AnimalInfo.Afkeurorganen. Its two string elements are
        ''' written in Order 0 then 1, and each is left out when Nothing. Setters raise
        ''' PropertyChanged on this entry only, not on the owning AnimalInfo.
        ''' </summary>
        Private orgaancodeField As String
        
        ''' <summary>
        ''' omschrijvingField is independent of orgaancodeField; changing the code leaves the
        ''' description as it was.
        ''' </summary>
        Private omschrijvingField As String
        
        ''' <summary>
        ''' For example, an entry with Orgaancode "X" and Omschrijving Nothing writes
        ''' &lt;Afkeurorgaan&gt;&lt;Orgaancode&gt;X&lt;/Orgaancode&gt;&lt;/Afkeurorgaan&gt; with no
        ''' description element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Orgaancode() As String
            Get
                Return Me.orgaancodeField
            End Get
            Set
                Me.orgaancodeField = value
                Me.RaisePropertyChanged("Orgaancode")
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
        ''' Declaring the event makes Visual Basic create the PropertyChangedEvent field read below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as AnimalInfo.RaisePropertyChanged. The local copy keeps the
        ''' Nothing test and the call on one delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is the Afkeurorgaan entry itself, so a handler attached to several
                ' entries can tell which one changed from the sender argument.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
