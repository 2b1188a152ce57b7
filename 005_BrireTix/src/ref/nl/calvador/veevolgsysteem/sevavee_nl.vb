' Defines three XML-serializable data classes: a transport record for one animal
' (AnimalTransportInfo), a party record (Organisation) and a sent-mail record (Email). All three
' share one XML namespace, so XmlSerializer can read and write them as elements.
' AnimalTransportInfo is the hub: it holds the animal's and trip's plain values plus references to
' Organisation objects for each party and to Ride objects for the trip legs. Each property reads
' and writes one private field, and every setter stores the value and then raises PropertyChanged
' with the property's name so bound views refresh. Nothing here validates, derives or cross-checks
' values; callers fill them, and the Order numbers fix the element sequence in the XML.
Option Strict On
Option Explicit On


Namespace ref.nl.calvador.veevolgsysteem

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class AnimalTransportInfo
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A plain Integer, not Nullable, so an unset record reads and serializes as 0; a consumer
        ''' cannot tell "never set" from a real 0. The other Integer fields in these classes follow
        ''' the same rule.
        ''' </summary>
        Private dierExternIDField As Integer

        ''' <summary>
        ''' String fields start as Nothing. Their properties lack IsNullable, so XmlSerializer
        ''' leaves a Nothing string out of the output entirely, while an empty string is written as
        ''' an empty element.
        ''' </summary>
        Private iDLandField As String

        Private iDLevensnummerField As String

        ''' <summary>
        ''' Nullable, so "no market sequence number" is a distinct state. Because the property sets
        ''' IsNullable, Nothing is still written, as an element marked xsi:nil="true", instead of
        ''' being dropped. A value of 12 is written as the element with text 12.
        ''' </summary>
        Private marktVolgnummerField As Global.System.Nullable(Of Integer)

        Private ritnummerField As Integer

        ''' <summary>
        ''' Nullable Date. With IsNullable on the property, an unset trip date still appears in the
        ''' XML as a nil element, so readers can rely on the element being present.
        ''' </summary>
        Private ritdatumField As Global.System.Nullable(Of Date)

        ''' <summary>
        ''' Holds a reference to an Organisation, not a copy. The same instance can sit in several
        ''' role fields at once (for example carrier and supplier). Edits made through one role then
        ''' show in every role, but they raise PropertyChanged only on that Organisation, never on
        ''' this record.
        ''' </summary>
        Private transporteurField As Organisation

        Private kentekenTruckField As String

        Private kentekenAanhangerField As String

        Private laadtijdstipField As Global.System.Nullable(Of Date)

        Private lostijdstipField As Global.System.Nullable(Of Date)

        Private diersoortcodeField As String

        Private diersoortomschrijvingField As String

        ''' <summary>
        ''' Supplier, origin, destination and customer are four independent Organisation references.
        ''' No code here keeps them consistent or requires them to differ, and any of them may stay
        ''' Nothing, in which case its element is omitted.
        ''' </summary>
        Private leverancierField As Organisation

        Private herkomstField As Organisation

        Private bestemmingField As Organisation

        Private klantField As Organisation

        Private werknummerField As String

        Private relatienummerHouderField As String

        Private uBNActueelField As String

        Private geboortedatumField As Global.System.Nullable(Of Date)

        Private haarkleurField As String

        Private sexeField As String

        Private iD_MoederlandcodeField As String

        Private iD_MoederlevensnrField As String

        Private herkomstLandField As String

        Private oorsprongLandField As String

        Private importdatumField As Global.System.Nullable(Of Date)

        Private einddatumField As Global.System.Nullable(Of Date)

        Private redenEindeField As String

        Private herkomstUBNField As String

        Private opmerkingField As String

        Private inseminatieTypeField As String

        Private inseminatieStartdatumField As Global.System.Nullable(Of Date)

        Private inseminatieEinddatumField As Global.System.Nullable(Of Date)

        Private kalfDatumField As Global.System.Nullable(Of Date)

        ''' <summary>
        ''' Nullable Boolean gives three states: True, False, and Nothing for "not recorded". The
        ''' nil element written for Nothing keeps that third state distinct after a round trip.
        ''' </summary>
        Private blauwtongGoedgekeurdField As Global.System.Nullable(Of Boolean)

        ''' <summary>
        ''' Weight and the two prices are stored independently. Setting LevendGewicht to 500 and
        ''' PrijsKg to 2.5 does not make PrijsStuk 1250; any such product must be computed by the
        ''' caller.
        ''' </summary>
        Private levendGewichtField As Global.System.Nullable(Of Double)

        Private prijsKgField As Global.System.Nullable(Of Double)

        Private prijsStukField As Global.System.Nullable(Of Double)

        ''' <summary>
        ''' Nullable(Of PrijsType) requires PrijsType to be a value type. Nothing means no price
        ''' type was chosen, and it is written as a nil element like the other nullable fields.
        ''' </summary>
        Private prijstypeField As Global.System.Nullable(Of PrijsType)

        ''' <summary>
        ''' Ride references for the leg from the origin and the leg from the collection point. As
        ''' with the Organisation fields, the object is shared, not copied.
        ''' </summary>
        Private ritVanafHerkomstField As Ride

        ''' <summary>
        ''' The collection point sits between the two ride legs in both field order and
        ''' serialization Order (41, 42, 43). Renumbering any Order value changes where its element
        ''' appears in the XML.
        ''' </summary>
        Private verzamelplaatsField As Organisation

        Private ritVanafVerzamelplaatsField As Ride

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property DierExternID() As Integer
            Get
                ' Getters return the field as is, with no lazy creation, so the Organisation and
                ' Ride properties stay Nothing until a caller or the deserializer assigns them.
                Return Me.dierExternIDField
            End Get
            Set(ByVal value As Integer)
                ' The field is written before the event is raised, so a handler that reads
                ' DierExternID back sees the new value. There is no equality check, so assigning
                ' the current value again still raises the event.
                Me.dierExternIDField = value
                ' The name passed here must match the property name exactly, including case. A
                ' binding listens for "DierExternID" and would miss a change announced under any
                ' other spelling.
                Me.RaisePropertyChanged("DierExternID")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property IDLand() As String
            Get
                Return Me.iDLandField
            End Get
            Set(ByVal value As String)
                Me.iDLandField = value
                ' The string "IDLand" is tied to the property name by hand, not by the compiler.
                ' Renaming the property without changing this literal leaves listeners waiting for
                ' a name that is never raised.
                Me.RaisePropertyChanged("IDLand")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property IDLevensnummer() As String
            Get
                Return Me.iDLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.iDLevensnummerField = value
                Me.RaisePropertyChanged("IDLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>
        Public Property MarktVolgnummer() As Global.System.Nullable(Of Integer)
            Get
                ' Returns the Nullable as is; callers must test HasValue before reading Value, or
                ' they get an exception when it holds Nothing.
                Return Me.marktVolgnummerField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                Me.marktVolgnummerField = value
                ' XmlSerializer fills objects through these public setters, so this event also
                ' fires while a document is deserialized. At that point no handler is attached to
                ' the freshly created instance yet, so nothing reacts.
                Me.RaisePropertyChanged("MarktVolgnummer")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property Ritnummer() As Integer
            Get
                Return Me.ritnummerField
            End Get
            Set(ByVal value As Integer)
                Me.ritnummerField = value
                Me.RaisePropertyChanged("Ritnummer")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>
        Public Property Ritdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.ritdatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.ritdatumField = value
                Me.RaisePropertyChanged("Ritdatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property Transporteur() As Organisation
            Get
                ' Returns the stored reference, so a caller can change the Organisation's members
                ' through it without going through this setter and without raising Transporteur
                ' here.
                Return Me.transporteurField
            End Get
            Set(ByVal value As Organisation)
                Me.transporteurField = value
                ' Replacing the whole Organisation raises "Transporteur" once. Edits inside the
                ' old or new instance are not relayed, because this class never subscribes to the
                ' Organisation's own PropertyChanged.
                Me.RaisePropertyChanged("Transporteur")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=7)>
        Public Property KentekenTruck() As String
            Get
                Return Me.kentekenTruckField
            End Get
            Set(ByVal value As String)
                Me.kentekenTruckField = value
                Me.RaisePropertyChanged("KentekenTruck")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property KentekenAanhanger() As String
            Get
                Return Me.kentekenAanhangerField
            End Get
            Set(ByVal value As String)
                Me.kentekenAanhangerField = value
                Me.RaisePropertyChanged("KentekenAanhanger")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>
        Public Property Laadtijdstip() As Global.System.Nullable(Of Date)
            Get
                Return Me.laadtijdstipField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.laadtijdstipField = value
                Me.RaisePropertyChanged("Laadtijdstip")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>
        Public Property Lostijdstip() As Global.System.Nullable(Of Date)
            Get
                Return Me.lostijdstipField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.lostijdstipField = value
                Me.RaisePropertyChanged("Lostijdstip")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=11)>
        Public Property Diersoortcode() As String
            Get
                Return Me.diersoortcodeField
            End Get
            Set(ByVal value As String)
                Me.diersoortcodeField = value
                Me.RaisePropertyChanged("Diersoortcode")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=12)>
        Public Property Diersoortomschrijving() As String
            Get
                Return Me.diersoortomschrijvingField
            End Get
            Set(ByVal value As String)
                Me.diersoortomschrijvingField = value
                Me.RaisePropertyChanged("Diersoortomschrijving")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=13)>
        Public Property Leverancier() As Organisation
            Get
                ' Each Organisation role property follows the same pattern: it stores the
                ' reference and announces only reassignment of the reference itself.
                Return Me.leverancierField
            End Get
            Set(ByVal value As Organisation)
                Me.leverancierField = value
                Me.RaisePropertyChanged("Leverancier")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=14)>
        Public Property Herkomst() As Organisation
            Get
                Return Me.herkomstField
            End Get
            Set(ByVal value As Organisation)
                Me.herkomstField = value
                ' Handlers run synchronously inside the setter. If one throws, the exception
                ' leaves the setter after the field has already changed, so the new value stays
                ' even though the caller sees an error.
                Me.RaisePropertyChanged("Herkomst")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=15)>
        Public Property Bestemming() As Organisation
            Get
                Return Me.bestemmingField
            End Get
            Set(ByVal value As Organisation)
                Me.bestemmingField = value
                Me.RaisePropertyChanged("Bestemming")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=16)>
        Public Property Klant() As Organisation
            Get
                Return Me.klantField
            End Get
            Set(ByVal value As Organisation)
                Me.klantField = value
                Me.RaisePropertyChanged("Klant")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=17)>
        Public Property Werknummer() As String
            Get
                Return Me.werknummerField
            End Get
            Set(ByVal value As String)
                Me.werknummerField = value
                Me.RaisePropertyChanged("Werknummer")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=18)>
        Public Property RelatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set(ByVal value As String)
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("RelatienummerHouder")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=19)>
        Public Property UBNActueel() As String
            Get
                Return Me.uBNActueelField
            End Get
            Set(ByVal value As String)
                Me.uBNActueelField = value
                Me.RaisePropertyChanged("UBNActueel")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=20)>
        Public Property Geboortedatum() As Global.System.Nullable(Of Date)
            Get
                ' Birth date is Nullable like the other dates, so an unknown birth date survives
                ' serialization as a nil element instead of becoming Date.MinValue.
                Return Me.geboortedatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.geboortedatumField = value
                Me.RaisePropertyChanged("Geboortedatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=21)>
        Public Property Haarkleur() As String
            Get
                Return Me.haarkleurField
            End Get
            Set(ByVal value As String)
                Me.haarkleurField = value
                Me.RaisePropertyChanged("Haarkleur")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=22)>
        Public Property Sexe() As String
            Get
                Return Me.sexeField
            End Get
            Set(ByVal value As String)
                Me.sexeField = value
                Me.RaisePropertyChanged("Sexe")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=23)>
        Public Property ID_Moederlandcode() As String
            Get
                Return Me.iD_MoederlandcodeField
            End Get
            Set(ByVal value As String)
                Me.iD_MoederlandcodeField = value
                ' Mother's country code and mother's number are two separate strings with no link
                ' enforced between them; either may be set without the other.
                Me.RaisePropertyChanged("ID_Moederlandcode")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=24)>
        Public Property ID_Moederlevensnr() As String
            Get
                Return Me.iD_MoederlevensnrField
            End Get
            Set(ByVal value As String)
                Me.iD_MoederlevensnrField = value
                Me.RaisePropertyChanged("ID_Moederlevensnr")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=25)>
        Public Property HerkomstLand() As String
            Get
                Return Me.herkomstLandField
            End Get
            Set(ByVal value As String)
                Me.herkomstLandField = value
                Me.RaisePropertyChanged("HerkomstLand")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=26)>
        Public Property OorsprongLand() As String
            Get
                Return Me.oorsprongLandField
            End Get
            Set(ByVal value As String)
                Me.oorsprongLandField = value
                Me.RaisePropertyChanged("OorsprongLand")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=27)>
        Public Property Importdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.importdatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.importdatumField = value
                ' Import date and end date are not compared with each other or with the birth
                ' date; an end before the import date is stored as given.
                Me.RaisePropertyChanged("Importdatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=28)>
        Public Property Einddatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.einddatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.einddatumField = value
                Me.RaisePropertyChanged("Einddatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=29)>
        Public Property RedenEinde() As String
            Get
                Return Me.redenEindeField
            End Get
            Set(ByVal value As String)
                Me.redenEindeField = value
                Me.RaisePropertyChanged("RedenEinde")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=30)>
        Public Property HerkomstUBN() As String
            Get
                Return Me.herkomstUBNField
            End Get
            Set(ByVal value As String)
                Me.herkomstUBNField = value
                Me.RaisePropertyChanged("HerkomstUBN")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=31)>
        Public Property Opmerking() As String
            Get
                Return Me.opmerkingField
            End Get
            Set(ByVal value As String)
                Me.opmerkingField = value
                Me.RaisePropertyChanged("Opmerking")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=32)>
        Public Property InseminatieType() As String
            Get
                Return Me.inseminatieTypeField
            End Get
            Set(ByVal value As String)
                Me.inseminatieTypeField = value
                Me.RaisePropertyChanged("InseminatieType")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=33)>
        Public Property InseminatieStartdatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.inseminatieStartdatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.inseminatieStartdatumField = value
                Me.RaisePropertyChanged("InseminatieStartdatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=34)>
        Public Property InseminatieEinddatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.inseminatieEinddatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.inseminatieEinddatumField = value
                Me.RaisePropertyChanged("InseminatieEinddatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=35)>
        Public Property KalfDatum() As Global.System.Nullable(Of Date)
            Get
                Return Me.kalfDatumField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                Me.kalfDatumField = value
                Me.RaisePropertyChanged("KalfDatum")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=36)>
        Public Property BlauwtongGoedgekeurd() As Global.System.Nullable(Of Boolean)
            Get
                Return Me.blauwtongGoedgekeurdField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                Me.blauwtongGoedgekeurdField = value
                ' Raises "BlauwtongGoedgekeurd" on every assignment, including a change from
                ' Nothing to False, which a listener sees as an ordinary change.
                Me.RaisePropertyChanged("BlauwtongGoedgekeurd")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=37)>
        Public Property LevendGewicht() As Global.System.Nullable(Of Double)
            Get
                Return Me.levendGewichtField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Double))
                Me.levendGewichtField = value
                ' A Nullable Double with no range check, so negative, zero or NaN weights are
                ' stored and serialized unchanged.
                Me.RaisePropertyChanged("LevendGewicht")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=38)>
        Public Property PrijsKg() As Global.System.Nullable(Of Double)
            Get
                Return Me.prijsKgField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Double))
                Me.prijsKgField = value
                Me.RaisePropertyChanged("PrijsKg")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=39)>
        Public Property PrijsStuk() As Global.System.Nullable(Of Double)
            Get
                Return Me.prijsStukField
            End Get
            Set(ByVal value As Global.System.Nullable(Of Double))
                Me.prijsStukField = value
                Me.RaisePropertyChanged("PrijsStuk")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=40)>
        Public Property Prijstype() As Global.System.Nullable(Of PrijsType)
            Get
                Return Me.prijstypeField
            End Get
            Set(ByVal value As Global.System.Nullable(Of PrijsType))
                Me.prijstypeField = value
                ' The property name "Prijstype" differs in case from the type name PrijsType. The
                ' event string follows the property, and listeners must use this exact spelling.
                Me.RaisePropertyChanged("Prijstype")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=41)>
        Public Property RitVanafHerkomst() As Ride
            Get
                Return Me.ritVanafHerkomstField
            End Get
            Set(ByVal value As Ride)
                Me.ritVanafHerkomstField = value
                ' Ride references are announced only when replaced. Changes inside a Ride object
                ' do not reach listeners on this record.
                Me.RaisePropertyChanged("RitVanafHerkomst")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=42)>
        Public Property Verzamelplaats() As Organisation
            Get
                Return Me.verzamelplaatsField
            End Get
            Set(ByVal value As Organisation)
                Me.verzamelplaatsField = value
                ' Same reference semantics as the other Organisation roles; Nothing drops the
                ' element from the XML.
                Me.RaisePropertyChanged("Verzamelplaats")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=43)>
        Public Property RitVanafVerzamelplaats() As Ride
            Get
                Return Me.ritVanafVerzamelplaatsField
            End Get
            Set(ByVal value As Ride)
                Me.ritVanafVerzamelplaatsField = value
                ' Last property in the serialization Order, so its element is written after all
                ' others. A property added later must take Order 44 or higher to keep the existing
                ' sequence.
                Me.RaisePropertyChanged("RitVanafVerzamelplaats")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event to every handler subscribed at that moment. When none is
            ' subscribed, RaiseEvent does nothing, so setters are safe to call on objects nobody
            ' watches.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class Organisation
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Integer key that defaults to 0 when unset. No code here checks that it matches
        ''' Organisatiecode or is unique across instances.
        ''' </summary>
        Private organisatieIDField As Integer

        Private organisatiecodeField As String

        Private naamField As String

        Private adresField As String

        Private huisnummerField As String

        Private postcodeField As String

        Private plaatsField As String

        Private landField As String

        ''' <summary>
        ''' The UBN is stored as free text, with no format or length check.
        ''' </summary>
        Private uBNField As String

        Private telefoonField As String

        Private faxField As String

        Private mobielField As String

        ''' <summary>
        ''' Stored as a plain string; no code here parses it or checks that it is a valid address.
        ''' </summary>
        Private returnToAddressField As String

        ''' <summary>
        ''' The last Organisation field, serialized at Order 13. Like the other strings, Nothing
        ''' omits its element.
        ''' </summary>
        Private calvaDorMailAccountField As String

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property OrganisatieID() As Integer
            Get
                ' Returns the stored key as is; a record built without setting it reports 0.
                Return Me.organisatieIDField
            End Get
            Set(ByVal value As Integer)
                Me.organisatieIDField = value
                ' Same notify pattern as AnimalTransportInfo: assign first, then announce with a
                ' literal name that must match the property.
                Me.RaisePropertyChanged("OrganisatieID")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property Organisatiecode() As String
            Get
                Return Me.organisatiecodeField
            End Get
            Set(ByVal value As String)
                Me.organisatiecodeField = value
                Me.RaisePropertyChanged("Organisatiecode")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property Naam() As String
            Get
                Return Me.naamField
            End Get
            Set(ByVal value As String)
                Me.naamField = value
                Me.RaisePropertyChanged("Naam")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property Adres() As String
            Get
                Return Me.adresField
            End Get
            Set(ByVal value As String)
                Me.adresField = value
                Me.RaisePropertyChanged("Adres")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property Huisnummer() As String
            Get
                Return Me.huisnummerField
            End Get
            Set(ByVal value As String)
                Me.huisnummerField = value
                Me.RaisePropertyChanged("Huisnummer")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set(ByVal value As String)
                Me.postcodeField = value
                Me.RaisePropertyChanged("Postcode")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property Plaats() As String
            Get
                Return Me.plaatsField
            End Get
            Set(ByVal value As String)
                Me.plaatsField = value
                Me.RaisePropertyChanged("Plaats")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=7)>
        Public Property Land() As String
            Get
                Return Me.landField
            End Get
            Set(ByVal value As String)
                Me.landField = value
                ' The country is free text here, independent of the separate country fields on
                ' AnimalTransportInfo; nothing keeps them in step.
                Me.RaisePropertyChanged("Land")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property UBN() As String
            Get
                Return Me.uBNField
            End Get
            Set(ByVal value As String)
                Me.uBNField = value
                Me.RaisePropertyChanged("UBN")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=9)>
        Public Property Telefoon() As String
            Get
                Return Me.telefoonField
            End Get
            Set(ByVal value As String)
                Me.telefoonField = value
                Me.RaisePropertyChanged("Telefoon")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=10)>
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(ByVal value As String)
                Me.faxField = value
                Me.RaisePropertyChanged("Fax")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=11)>
        Public Property Mobiel() As String
            Get
                Return Me.mobielField
            End Get
            Set(ByVal value As String)
                Me.mobielField = value
                Me.RaisePropertyChanged("Mobiel")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=12)>
        Public Property ReturnToAddress() As String
            Get
                Return Me.returnToAddressField
            End Get
            Set(ByVal value As String)
                Me.returnToAddressField = value
                Me.RaisePropertyChanged("ReturnToAddress")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=13)>
        Public Property CalvaDorMailAccount() As String
            Get
                Return Me.calvaDorMailAccountField
            End Get
            Set(ByVal value As String)
                Me.calvaDorMailAccountField = value
                ' Announces "CalvaDorMailAccount" with its mixed capitals. A listener comparing
                ' names must use this exact casing.
                Me.RaisePropertyChanged("CalvaDorMailAccount")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Organisation raises its own event, separate from any record that references it. A
            ' listener on AnimalTransportInfo must also subscribe here to hear edits inside a
            ' party.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calvador.nl/")>  _
    Public Class Email
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Integer ID that defaults to 0 until set.
        ''' </summary>
        Private emailIDField As Integer

        Private emailaddressField As String

        ''' <summary>
        ''' A non-nullable Date, unlike the transport dates, so an unset send time reads and
        ''' serializes as Date.MinValue instead of being omitted or nil.
        ''' </summary>
        Private verzondenField As Date

        ''' <summary>
        ''' Holds the attachment bytes by reference. If a caller mutates the array after assigning
        ''' it, the stored attachment changes too, and no PropertyChanged is raised.
        ''' </summary>
        Private bijlageField() As Byte

        Private onderwerpField As String

        Private bodyField As String

        ''' <summary>
        ''' A plain count stored as given. It is not derived from any list of AnimalTransportInfo
        ''' records in this code.
        ''' </summary>
        Private aantalDierenField As Integer

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property EmailID() As Integer
            Get
                Return Me.emailIDField
            End Get
            Set(ByVal value As Integer)
                Me.emailIDField = value
                Me.RaisePropertyChanged("EmailID")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property Emailaddress() As String
            Get
                Return Me.emailaddressField
            End Get
            Set(ByVal value As String)
                Me.emailaddressField = value
                Me.RaisePropertyChanged("Emailaddress")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property Verzonden() As Date
            Get
                ' Returns Date.MinValue until assigned, which the serializer writes as a real
                ' timestamp; a consumer must treat that value as "not sent" itself.
                Return Me.verzondenField
            End Get
            Set(ByVal value As Date)
                Me.verzondenField = value
                Me.RaisePropertyChanged("Verzonden")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=3)>
        Public Property Bijlage() As Byte()
            Get
                ' Returns the same array instance that is stored, so callers reading the
                ' attachment can also alter it in place.
                Return Me.bijlageField
            End Get
            Set(ByVal value() As Byte)
                ' With DataType base64Binary, XmlSerializer writes these bytes as base64 text; for
                ' example, 3 bytes become 4 characters. When the value is Nothing, the element is
                ' left out, because IsNullable is not set.
                Me.bijlageField = value
                Me.RaisePropertyChanged("Bijlage")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property Onderwerp() As String
            Get
                Return Me.onderwerpField
            End Get
            Set(ByVal value As String)
                Me.onderwerpField = value
                Me.RaisePropertyChanged("Onderwerp")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set(ByVal value As String)
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property AantalDieren() As Integer
            Get
                Return Me.aantalDierenField
            End Get
            Set(ByVal value As Integer)
                Me.aantalDierenField = value
                ' Same notify pattern: store, then announce "AantalDieren"; assigning the same
                ' count again still raises the event.
                Me.RaisePropertyChanged("AantalDieren")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Email raises change events on its own, independent of the other two classes, which
            ' share the same pattern but no code.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
