Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.merken.v3
    
    ''' <summary>
    ''' Processing result carried inside merkenResponseType. Unlike the other types here,
    ''' XmlTypeAttribute places it in the algemeen namespace. Its child elements take that
    ''' namespace, so a response mixes two namespaces, and changing this one renames every element
    ''' inside verwerkingsresultaat on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Public Class verwerkingsresultaatType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for foutcode. It starts as Nothing, and XmlSerializer leaves a Nothing
        ''' string out of the output entirely rather than writing an empty foutcode element.
        ''' </summary>
        Private foutcodeField As String
        
        ''' <summary>
        ''' Holds the text of foutmelding exactly as read or assigned. No length or format rule is
        ''' enforced anywhere in this class.
        ''' </summary>
        Private foutmeldingField As String
        
        ''' <summary>
        ''' soortFoutIndicator and succesIndicator are plain strings, not an enumeration or Boolean.
        ''' Whatever text arrives on the wire is kept unchanged, and any interpretation of it is
        ''' left to callers.
        ''' </summary>
        Private soortFoutIndicatorField As String
        
        Private succesIndicatorField As String
        
        ''' <summary>
        ''' Order fixes the element's position in the XML sequence. Once one member of a class
        ''' carries Order, XmlSerializer requires it on every serialized member, so a new property
        ''' needs one as well. Renumbering reorders the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property foutcode() As String
            Get
                ' Returns the stored reference directly, with no default substituted. After
                ' reading a result that had no foutcode element, this is Nothing.
                Return Me.foutcodeField
            End Get
            Set
                ' Every set raises PropertyChanged, even when the new value equals the old one.
                ' XmlSerializer fills objects through these setters, so reading XML raises one
                ' event per element found.
                Me.foutcodeField = value
                Me.RaisePropertyChanged("foutcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places foutmelding directly after foutcode. The values 0 to 3 in this class are
        ''' contiguous, so inserting an element between two existing ones means renumbering those
        ''' that follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                Me.foutmeldingField = value
                ' The name passed here is a string literal. It must match the property name
                ' exactly, or listeners filtering on "foutmelding" will not recognise the change.
                Me.RaisePropertyChanged("foutmelding")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
                Me.RaisePropertyChanged("soortFoutIndicator")
            End Set
        End Property
        
        ''' <summary>
        ''' succesIndicator is last in the sequence. A new element added after it would take Order
        ''' 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
                Me.RaisePropertyChanged("succesIndicator")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements, so code that holds the object only as INotifyPropertyChanged
        ''' subscribes to this same event. Visual Basic creates the backing delegate field
        ''' implicitly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without any
        ''' subscriber.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me and only the property name travels in the arguments. A listener
            ' that needs the previous value must keep its own copy, because the field has already
            ' been overwritten when this runs.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One ear tag, as returned in the merk array of merkenResponseType. String members are omitted
    ''' from the XML when Nothing and written as an empty element when "".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Public Class merkType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Most members of merkType are strings that default to Nothing and are omitted when unset.
        ''' The two Integer members, merkVersienummer and groepsmerkAantal, rely on separate
        ''' Specified flags instead.
        ''' </summary>
        Private codeFabrikantField As String
        
        Private codeSoortMerkField As String
        
        Private codeLeverancierField As String
        
        Private naamLeverancierField As String
        
        Private codeMerktypeField As String
        
        Private codeVormOormerkField As String
        
        Private omschrijvingMerktypeField As String
        
        ''' <summary>
        ''' datumBestelling is held as String, not DateTime. No date parsing or formatting happens
        ''' during serialization, and the text passes through exactly as given.
        ''' </summary>
        Private datumBestellingField As String
        
        ''' <summary>
        ''' dierLandcode comes before dierLevensnummer and dierWerknummer in the sequence, at Order
        ''' 8 against 9 and 10.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        ''' <summary>
        ''' Backing store for merkVersienummer. Its default 0 cannot by itself be told apart from a
        ''' real 0, which is why merkVersienummerFieldSpecified exists alongside it.
        ''' </summary>
        Private merkVersienummerField As Integer
        
        ''' <summary>
        ''' Backing store for merkVersienummerSpecified. XmlSerializer finds the flag through the
        ''' public property whose name is the member name plus "Specified", not through this field's
        ''' name.
        ''' </summary>
        Private merkVersienummerFieldSpecified As Boolean
        
        Private ubnOpMerkField As String
        
        ''' <summary>
        ''' Same arrangement as merkVersienummerField. The count is meaningful only when
        ''' groepsmerkAantalFieldSpecified is True.
        ''' </summary>
        Private groepsmerkAantalField As Integer
        
        Private groepsmerkAantalFieldSpecified As Boolean
        
        Private relatienummerHouderField As String
        
        ''' <summary>
        ''' Last field in merkType. Its property carries Order 15, the highest value in this class.
        ''' </summary>
        Private ubnGeboortemeldingOntbrField As String
        
        ''' <summary>
        ''' codeFabrikant is first in merkType, but merkentypeType carries an element of the same
        ''' name at Order 4. Two elements with matching names therefore sit at different positions
        ''' in the two types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codeFabrikant() As String
            Get
                ' Returns Nothing until the property is set or a codeFabrikant element has been
                ' read.
                Return Me.codeFabrikantField
            End Get
            Set
                Me.codeFabrikantField = value
                Me.RaisePropertyChanged("codeFabrikant")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property codeSoortMerk() As String
            Get
                Return Me.codeSoortMerkField
            End Get
            Set
                Me.codeSoortMerkField = value
                Me.RaisePropertyChanged("codeSoortMerk")
            End Set
        End Property
        
        ''' <summary>
        ''' codeLeverancier and naamLeverancier follow codeSoortMerk here, at Orders 2 and 3.
        ''' merkentypeType places the same pair before codeSoortMerk.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property codeLeverancier() As String
            Get
                Return Me.codeLeverancierField
            End Get
            Set
                Me.codeLeverancierField = value
                Me.RaisePropertyChanged("codeLeverancier")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property naamLeverancier() As String
            Get
                Return Me.naamLeverancierField
            End Get
            Set
                Me.naamLeverancierField = value
                Me.RaisePropertyChanged("naamLeverancier")
            End Set
        End Property
        
        ''' <summary>
        ''' codeMerktype exists only in merkType. The matching position in merkentypeType uses an
        ''' element named code instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property codeMerktype() As String
            Get
                Return Me.codeMerktypeField
            End Get
            Set
                Me.codeMerktypeField = value
                Me.RaisePropertyChanged("codeMerktype")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property codeVormOormerk() As String
            Get
                Return Me.codeVormOormerkField
            End Get
            Set
                Me.codeVormOormerkField = value
                Me.RaisePropertyChanged("codeVormOormerk")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property omschrijvingMerktype() As String
            Get
                Return Me.omschrijvingMerktypeField
            End Get
            Set
                Me.omschrijvingMerktypeField = value
                Me.RaisePropertyChanged("omschrijvingMerktype")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property datumBestelling() As String
            Get
                Return Me.datumBestellingField
            End Get
            Set
                Me.datumBestellingField = value
                Me.RaisePropertyChanged("datumBestelling")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer cannot be Nothing, so presence on the wire is governed by
        ''' merkVersienummerSpecified, not by this value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property merkVersienummer() As Integer
            Get
                ' Returns 0 both when the number was never assigned and when a read response
                ' lacked the element. Check merkVersienummerSpecified to tell those cases from a
                ' real 0.
                Return Me.merkVersienummerField
            End Get
            Set
                Me.merkVersienummerField = value
                Me.RaisePropertyChanged("merkVersienummer")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes merkVersienummer only when this is True. The merkVersienummer
        ''' setter does not set it, so assigning a number alone still leaves the element out. On
        ''' reading it becomes True only if the element was present; otherwise merkVersienummer
        ''' stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property merkVersienummerSpecified() As Boolean
            Get
                Return Me.merkVersienummerFieldSpecified
            End Get
            Set
                Me.merkVersienummerFieldSpecified = value
                Me.RaisePropertyChanged("merkVersienummerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ubnOpMerk is a string with no Specified flag. Leaving it Nothing is enough to keep it
        ''' off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property ubnOpMerk() As String
            Get
                Return Me.ubnOpMerkField
            End Get
            Set
                Me.ubnOpMerkField = value
                Me.RaisePropertyChanged("ubnOpMerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as merkVersienummer: written only when groepsmerkAantalSpecified is True,
        ''' and 0 after reading when the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property groepsmerkAantal() As Integer
            Get
                ' As with merkVersienummer, 0 here is ambiguous without groepsmerkAantalSpecified.
                Return Me.groepsmerkAantalField
            End Get
            Set
                Me.groepsmerkAantalField = value
                Me.RaisePropertyChanged("groepsmerkAantal")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag from being written as an element of its own. XmlSerializer
        ''' still consults it, because of its name, when deciding whether to write groepsmerkAantal,
        ''' and it sets the flag when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property groepsmerkAantalSpecified() As Boolean
            Get
                Return Me.groepsmerkAantalFieldSpecified
            End Get
            Set
                Me.groepsmerkAantalFieldSpecified = value
                ' Assigning the flag raises its own notification, separate from the one raised by
                ' the groepsmerkAantal setter. Setting both therefore produces two events.
                Me.RaisePropertyChanged("groepsmerkAantalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        ''' <summary>
        ''' ubnGeboortemeldingOntbr is the last element of merkType, at Order 15. Any element
        ''' appended after it would need Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property ubnGeboortemeldingOntbr() As String
            Get
                Return Me.ubnGeboortemeldingOntbrField
            End Get
            Set
                Me.ubnGeboortemeldingOntbrField = value
                Me.RaisePropertyChanged("ubnGeboortemeldingOntbr")
            End Set
        End Property
        
        ''' <summary>
        ''' merkType declares its own event and its own RaisePropertyChanged. There is no shared
        ''' base class among these types apart from the merkenRequestType and merkenResponseType
        ''' pair.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created for each notification. Handlers run
            ' synchronously on the thread that called the setter, before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One tag model. The two quantity fields are strings typed as xs:integer, and dierSoort is
    ''' optional through dierSoortSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Public Class merkentypeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the text of an xs:integer such as "250". It defaults to Nothing, so the element is
        ''' omitted until a value is given.
        ''' </summary>
        Private aantalLosField As String
        
        ''' <summary>
        ''' Second text-held quantity. Unlike aantalLos and aantalPerCollo, which use String,
        ''' dierSoort in this class is a true Integer.
        ''' </summary>
        Private aantalPerColloField As String
        
        Private codeField As String
        
        ''' <summary>
        ''' dierSoortField defaults to 0. It is sent only when dierSoortFieldSpecified is True.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Backing store for dierSoortSpecified. It starts False, so a freshly created
        ''' merkentypeType sends no dierSoort element.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        Private codeFabrikantField As String
        
        Private codeLeverancierField As String
        
        Private naamLeverancierField As String
        
        Private codeSoortMerkField As String
        
        Private codeVormOormerkField As String
        
        Private omschrijvingMerktypeField As String
        
        ''' <summary>
        ''' DataType "integer" makes this an xs:integer element, which has no size limit, so the
        ''' value is held as String rather than a CLR number. The text must be an integer literal
        ''' such as "250"; nothing in this class checks it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
        Public Property aantalLos() As String
            Get
                ' Returns the raw text. A caller needing a number must parse it, and a value
                ' outside Integer range would make Integer.Parse throw an OverflowException even
                ' though xs:integer permits it.
                Return Me.aantalLosField
            End Get
            Set
                Me.aantalLosField = value
                Me.RaisePropertyChanged("aantalLos")
            End Set
        End Property
        
        ''' <summary>
        ''' Same handling as aantalLos: xs:integer carried as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
        Public Property aantalPerCollo() As String
            Get
                ' Returns the text unchanged. An empty string here is written as an empty element,
                ' which is not a valid xs:integer literal.
                Return Me.aantalPerColloField
            End Get
            Set
                Me.aantalPerColloField = value
                Me.RaisePropertyChanged("aantalPerCollo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property code() As String
            Get
                ' code sits between the two quantities and dierSoort, at Order 2. It is an
                ' ordinary string with no DataType.
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional here through dierSoortSpecified, unlike dierSoort in
        ''' controleerLevensnummerRequestType, which is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                ' Returns 0 until assigned. After reading, consult dierSoortSpecified to know
                ' whether the element was actually present.
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside dierSoort, or the element is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                ' Returns the flag as last assigned or as set by XmlSerializer while reading.
                Return Me.dierSoortFieldSpecified
            End Get
            Set
                Me.dierSoortFieldSpecified = value
                Me.RaisePropertyChanged("dierSoortSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' From here on the names mirror merkType, but the sequence differs: codeFabrikant,
        ''' codeLeverancier, naamLeverancier, codeSoortMerk, codeVormOormerk, omschrijvingMerktype,
        ''' at Orders 4 through 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property codeFabrikant() As String
            Get
                Return Me.codeFabrikantField
            End Get
            Set
                Me.codeFabrikantField = value
                Me.RaisePropertyChanged("codeFabrikant")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property codeLeverancier() As String
            Get
                Return Me.codeLeverancierField
            End Get
            Set
                Me.codeLeverancierField = value
                Me.RaisePropertyChanged("codeLeverancier")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property naamLeverancier() As String
            Get
                Return Me.naamLeverancierField
            End Get
            Set
                Me.naamLeverancierField = value
                Me.RaisePropertyChanged("naamLeverancier")
            End Set
        End Property
        
        ''' <summary>
        ''' codeSoortMerk comes after the supplier pair here at Order 7. In merkType it is at Order
        ''' 1, before them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property codeSoortMerk() As String
            Get
                Return Me.codeSoortMerkField
            End Get
            Set
                Me.codeSoortMerkField = value
                Me.RaisePropertyChanged("codeSoortMerk")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property codeVormOormerk() As String
            Get
                Return Me.codeVormOormerkField
            End Get
            Set
                Me.codeVormOormerkField = value
                Me.RaisePropertyChanged("codeVormOormerk")
            End Set
        End Property
        
        ''' <summary>
        ''' omschrijvingMerktype is last in merkentypeType, at Order 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property omschrijvingMerktype() As String
            Get
                Return Me.omschrijvingMerktypeField
            End Get
            Set
                Me.omschrijvingMerktypeField = value
                Me.RaisePropertyChanged("omschrijvingMerktype")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this merkentypeType instance and the arguments carry only the property
            ' name, as in the other classes of this file.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Selection request for tag models. XmlInclude registers merktypenResponseType with any
    ''' XmlSerializer built for this type, so an instance of it can be written or read where this
    ''' type is declared, told apart by xsi:type. Removing the attribute breaks that.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(merktypenResponseType))>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Public Class merktypenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' requestID is a string with no Specified flag. Leaving it Nothing omits it, while an
        ''' empty string writes an empty requestID element.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Sent second, at Order 1, after requestID.
        ''' </summary>
        Private selTypeBestellingField As String
        
        ''' <summary>
        ''' selDierSoort is a String in this class, so leaving it Nothing drops the element. In
        ''' merkenRequestType the same-named member is an Integer and is always written.
        ''' </summary>
        Private selDierSoortField As String
        
        ''' <summary>
        ''' Order 0 puts requestID first. The same arrangement appears in
        ''' controleerLevensnummerRequestType and merkenRequestType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selTypeBestelling() As String
            Get
                Return Me.selTypeBestellingField
            End Get
            Set
                Me.selTypeBestellingField = value
                Me.RaisePropertyChanged("selTypeBestelling")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selDierSoort() As String
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
                ' Raises the notification after the field holds the new value, so a handler that
                ' reads selDierSoort sees the value just set.
                Me.RaisePropertyChanged("selDierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers attach here. Note that merktypenResponseType, registered through XmlInclude
        ''' above, is declared elsewhere.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request to check life numbers. XmlInclude registers controleerLevensnummerResponseType the
    ''' same way merktypenRequestType registers its response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(controleerLevensnummerResponseType))>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Public Class controleerLevensnummerRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' requestID opens the sequence at Order 0, as in the other request types.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' The two land codes and the two life numbers are independent strings. Nothing here
        ''' requires both of a pair to be set, and either can be Nothing and omitted.
        ''' </summary>
        Private dierLandcode1Field As String
        
        Private dierLandcode2Field As String
        
        Private dierLevensnummer1Field As String
        
        Private dierLevensnummer2Field As String
        
        ''' <summary>
        ''' Integer with no Specified companion. Its default 0 is written whenever the caller has
        ''' not assigned another value.
        ''' </summary>
        Private dierSoortField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        ''' <summary>
        ''' Order places both land codes before both numbers: dierLandcode1, dierLandcode2,
        ''' dierLevensnummer1, dierLevensnummer2. The XML therefore does not pair each code with its
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property dierLandcode1() As String
            Get
                Return Me.dierLandcode1Field
            End Get
            Set
                Me.dierLandcode1Field = value
                Me.RaisePropertyChanged("dierLandcode1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierLandcode2() As String
            Get
                Return Me.dierLandcode2Field
            End Get
            Set
                Me.dierLandcode2Field = value
                Me.RaisePropertyChanged("dierLandcode2")
            End Set
        End Property
        
        ''' <summary>
        ''' dierLevensnummer1 follows both land codes, at Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierLevensnummer1() As String
            Get
                Return Me.dierLevensnummer1Field
            End Get
            Set
                Me.dierLevensnummer1Field = value
                Me.RaisePropertyChanged("dierLevensnummer1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierLevensnummer2() As String
            Get
                Return Me.dierLevensnummer2Field
            End Get
            Set
                Me.dierLevensnummer2Field = value
                Me.RaisePropertyChanged("dierLevensnummer2")
            End Set
        End Property
        
        ''' <summary>
        ''' There is no Specified companion, so this element is always written. If never assigned,
        ''' it goes out as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierSoort() As Integer
            Get
                ' Returns 0 when unassigned. After reading, absent and explicit 0 look the same,
                ' since no flag records presence.
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with Me as sender. The event belongs to this class only; the response type
            ' registered by XmlInclude is declared elsewhere.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Selection criteria for a tag query. merkenResponseType inherits from this type, so every
    ''' response also carries all of these fields, followed by its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(merkenResponseType))>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Public Class merkenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because merkenResponseType inherits these fields, every value set on a request object is
        ''' also written as part of a response built from it.
        ''' </summary>
        Private requestIDField As String
        
        Private selRelatienummerHouderField As String
        
        ''' <summary>
        ''' selDierSoort is an Integer without a Specified flag, in contrast to selDierSoort in
        ''' merktypenRequestType, which is a String.
        ''' </summary>
        Private selDierSoortField As Integer
        
        Private selIndVrijBesteldField As String
        
        Private selDierLevensnummerField As String
        
        ''' <summary>
        ''' Each Hoog field is paired with its base field by Order: selDierLevensnummer at 4 with
        ''' selDierLevensnummerHoog at 5, and selDierWerknummer at 6 with selDierWerknummerHoog at
        ''' 7. Nothing here checks how the two values of a pair relate.
        ''' </summary>
        Private selDierLevensnummerHoogField As String
        
        Private selDierWerknummerField As String
        
        Private selDierWerknummerHoogField As String
        
        ''' <summary>
        ''' selDierLandcode comes after the number fields, at Order 8. merkType instead puts
        ''' dierLandcode before the numbers.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selCodeMerktypeField As String
        
        Private selCodeSoortMerkField As String
        
        ''' <summary>
        ''' aantalField defaults to 0. It is written only when aantalFieldSpecified is True.
        ''' </summary>
        Private aantalField As Integer
        
        ''' <summary>
        ''' Backing store for aantalSpecified. It starts False, so a new request sends no aantal
        ''' element.
        ''' </summary>
        Private aantalFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set
                Me.selRelatienummerHouderField = value
                Me.RaisePropertyChanged("selRelatienummerHouder")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, because an Integer with no Specified companion cannot be left out; 0 is
        ''' sent when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selDierSoort() As Integer
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
                Me.RaisePropertyChanged("selDierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' selIndVrijBesteld is plain text. Any value is accepted and sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property selIndVrijBesteld() As String
            Get
                Return Me.selIndVrijBesteldField
            End Get
            Set
                Me.selIndVrijBesteldField = value
                Me.RaisePropertyChanged("selIndVrijBesteld")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property selDierLevensnummerHoog() As String
            Get
                Return Me.selDierLevensnummerHoogField
            End Get
            Set
                Me.selDierLevensnummerHoogField = value
                Me.RaisePropertyChanged("selDierLevensnummerHoog")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property selDierWerknummerHoog() As String
            Get
                Return Me.selDierWerknummerHoogField
            End Get
            Set
                Me.selDierWerknummerHoogField = value
                Me.RaisePropertyChanged("selDierWerknummerHoog")
            End Set
        End Property
        
        ''' <summary>
        ''' selDierLandcode sits at Order 8, between the werknummer pair and selCodeMerktype.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property selCodeMerktype() As String
            Get
                Return Me.selCodeMerktypeField
            End Get
            Set
                Me.selCodeMerktypeField = value
                Me.RaisePropertyChanged("selCodeMerktype")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property selCodeSoortMerk() As String
            Get
                Return Me.selCodeSoortMerkField
            End Get
            Set
                Me.selCodeSoortMerkField = value
                Me.RaisePropertyChanged("selCodeSoortMerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when aantalSpecified is True; setting aantal does not set that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property aantal() As Integer
            Get
                ' Returns 0 both when unset and when the element was absent on reading.
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
                Me.RaisePropertyChanged("aantal")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True together with aantal to send a count. After reading it shows whether the
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalSpecified() As Boolean
            Get
                Return Me.aantalFieldSpecified
            End Get
            Set
                Me.aantalFieldSpecified = value
                Me.RaisePropertyChanged("aantalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' merkenResponseType declares no event of its own. It exposes this inherited one, which
        ''' carries notifications for both the inherited properties and its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so derived types such as merkenResponseType can raise the shared event
            ' from their own setters.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to merkenRequestType. XmlSerializer writes the inherited elements first and this
    ''' class's elements after them. Order is counted per class, so it restarts at 0 here, and the
    ''' full sequence is requestID through aantal, then verwerkingsresultaat, then the merk entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Public Class merkenResponseType
        Inherits merkenRequestType
        
        ''' <summary>
        ''' Holds a reference to a separate verwerkingsresultaatType object. Changes made inside
        ''' that object raise its own PropertyChanged, not this response's event.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Holds the merk array. It defaults to Nothing, in which case no merk elements are
        ''' written.
        ''' </summary>
        Private merkField() As merkType
        
        ''' <summary>
        ''' The verwerkingsresultaat element itself takes the merken namespace of this class, while
        ''' its child elements switch to the algemeen namespace declared on
        ''' verwerkingsresultaatType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' Returns the stored object itself. Changing foutcode or the other members through
                ' this reference alters the response without raising this response's
                ' PropertyChanged.
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' Uses the base class's Protected RaisePropertyChanged, so these changes arrive
                ' through the same PropertyChanged event as the inherited properties.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        ''' <summary>
        ''' A named XmlElement on an array writes one merk element per entry with no wrapping
        ''' element. When the array is Nothing, no merk elements are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("merk", Order:=1)>  _
        Public Property merk() As merkType()
            Get
                ' Returns the stored array itself. Assigning an entry such as merk(0) changes the
                ' response's data without passing through the setter, so no notification is
                ' raised.
                Return Me.merkField
            End Get
            Set
                Me.merkField = value
                ' Raised only when the whole array is replaced, not when individual entries or
                ' their properties change.
                Me.RaisePropertyChanged("merk")
            End Set
        End Property
    End Class
    
End Namespace
