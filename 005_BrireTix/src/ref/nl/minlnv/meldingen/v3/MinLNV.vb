' Five XML-serializable message classes share one XML namespace: a selection request and response
' (diergegevensSel), a group-data request and response (diergroepsgegevens), and a block of
' transport and discharge details. XmlSerializer turns each public property into an XML element in
' its declared Order, so property order must follow the schema sequence rather than source layout.
' Every setter first stores the value in its private backing field and then calls the class's own
' RaisePropertyChanged. Listeners therefore see each assignment, including the ones XmlSerializer
' makes while reading a message. Each response type begins with the same elements as its request
' type, in the same Order, and then appends verwerkingsresultaat and the animal details.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergegevensSelResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields keep values exactly as assigned: nothing in this class trims, validates
        ''' or converts them, so whatever a caller or the serializer stores is written back out
        ''' unchanged.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' dierSoort is a plain Integer with no Specified companion, so XmlSerializer writes it on
        ''' every serialization; an instance whose dierSoort was never set produces an element with
        ''' value 0, not a missing element.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' A reference to verwerkingsresultaatType; while it is Nothing the serializer writes no
        ''' element for it, as with the String fields left at Nothing.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierWerknummerField As String
        
        Private geboorteDatumField As String
        
        ''' <summary>
        ''' Orders 0 through 12 fix the element sequence on write and the sequence expected on read.
        ''' XmlSerializer throws when some serialized members carry Order and others do not, so any
        ''' property added to this class needs an Order as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                ' The field is updated before the event is raised, so a handler that reads
                ' selDierLandcode back gets the new value. The event fires even when the new value
                ' equals the old one.
                Me.selDierLandcodeField = value
                ' The property name is a literal string; renaming the property without changing
                ' this text leaves listeners watching a name that no longer fires.
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 puts dierSoort after the three selection elements and before
        ''' meldingnummerOorsprong, the same position it has in diergegevensSelRequestType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        ''' <summary>
        ''' From Order 5 on, the elements are the animal details the response adds beyond the echoed
        ''' request fields; dierLandcode and dierLevensnummer here are separate from the selDier*
        ''' values at Orders 0 and 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' verwerkingsresultaat sits at Order 7, between the identifying fields and meldingnummer,
        ''' and a reader expects it exactly there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
        ''' geboorteDatum is held as a String, so the serializer copies its text as is and no date
        ''' parsing or formatting happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside each setter after the field has changed. If a handler
        ''' throws, the new value stays stored and the exception reaches whoever assigned the
        ''' property, which may be XmlSerializer during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes raise notifications through the same event. In Visual
        ''' Basic, RaiseEvent with no subscribers does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates a new PropertyChangedEventArgs carrying only the name, with Me
            ' as sender; listeners must read the property to get the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergegevensSelRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The five fields match the first five of diergegevensSelResponseType in name, type and
        ''' Order, so both classes describe the same leading XML sequence.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' Like its counterpart in the response, this Integer has no Specified flag and is written
        ''' on every serialization, as 0 when never assigned.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Orders 0 to 4 make the selection elements come first, ahead of dierSoort and
        ''' meldingnummerOorsprong.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification pattern as the other classes: the field is stored first, then a
        ''' PropertyChangedEventArgs is raised with the literal property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class transportAfvoerGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Dates, times and identifiers are kept as Strings, so their format is whatever the caller
        ''' supplies; the numeric members below are paired with Specified flags where the element
        ''' may be absent.
        ''' </summary>
        Private afvoerdatumField As String
        
        Private meldingeenheidBestemmingField As String
        
        Private transKentekenField As String
        
        Private transRelatienummerVervoerderField As String
        
        Private transNaamVervoerderField As String
        
        Private transTijdstipVertrekField As String
        
        ''' <summary>
        ''' transVerwachteTransportduurField and the flag below it form one optional element: the
        ''' Integer alone cannot express absence, because its default 0 is a valid number.
        ''' </summary>
        Private transVerwachteTransportduurField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes transVerwachteTransportduur only when this flag is True, and sets
        ''' it to True when the element is present in incoming XML.
        ''' </summary>
        Private transVerwachteTransportduurFieldSpecified As Boolean
        
        Private dierCategorieField As String
        
        Private aantalDierenField As Integer
        
        Private aantalDierenFieldSpecified As Boolean
        
        Private aantalDierenOpBedrijfField As Integer
        
        Private aantalDierenOpBedrijfFieldSpecified As Boolean
        
        Private transportnummerField As Decimal
        
        Private transportnummerFieldSpecified As Boolean
        
        Private groepsgegevensField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property afvoerdatum() As String
            Get
                Return Me.afvoerdatumField
            End Get
            Set
                Me.afvoerdatumField = value
                Me.RaisePropertyChanged("afvoerdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingeenheidBestemming() As String
            Get
                Return Me.meldingeenheidBestemmingField
            End Get
            Set
                Me.meldingeenheidBestemmingField = value
                Me.RaisePropertyChanged("meldingeenheidBestemming")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
                Me.RaisePropertyChanged("transKenteken")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property transRelatienummerVervoerder() As String
            Get
                Return Me.transRelatienummerVervoerderField
            End Get
            Set
                Me.transRelatienummerVervoerderField = value
                Me.RaisePropertyChanged("transRelatienummerVervoerder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property transNaamVervoerder() As String
            Get
                Return Me.transNaamVervoerderField
            End Get
            Set
                Me.transNaamVervoerderField = value
                Me.RaisePropertyChanged("transNaamVervoerder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property transTijdstipVertrek() As String
            Get
                Return Me.transTijdstipVertrekField
            End Get
            Set
                Me.transTijdstipVertrekField = value
                Me.RaisePropertyChanged("transTijdstipVertrek")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this property does not touch the Specified flag. Setting the value to 90 while
        ''' transVerwachteTransportduurSpecified is still False writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property transVerwachteTransportduur() As Integer
            Get
                Return Me.transVerwachteTransportduurField
            End Get
            Set
                Me.transVerwachteTransportduurField = value
                Me.RaisePropertyChanged("transVerwachteTransportduur")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while the serializer still uses it by the
        ''' Specified naming convention. Setting it raises its own PropertyChanged, separate from
        ''' the value's.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transVerwachteTransportduurSpecified() As Boolean
            Get
                Return Me.transVerwachteTransportduurFieldSpecified
            End Get
            Set
                Me.transVerwachteTransportduurFieldSpecified = value
                Me.RaisePropertyChanged("transVerwachteTransportduurSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType integer maps this String to the schema type xs:integer. Because it is a String,
        ''' it has no Specified flag: leaving it Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
        Public Property dierCategorie() As String
            Get
                Return Me.dierCategorieField
            End Get
            Set
                Me.dierCategorieField = value
                Me.RaisePropertyChanged("dierCategorie")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: aantalDieren = 12 alone produces no aantalDieren element. Adding
        ''' aantalDierenSpecified = True produces one element with value 12 and raises two
        ''' PropertyChanged events, one per setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property aantalDieren() As Integer
            Get
                Return Me.aantalDierenField
            End Get
            Set
                Me.aantalDierenField = value
                Me.RaisePropertyChanged("aantalDieren")
            End Set
        End Property
        
        ''' <summary>
        ''' Deserializing a message without aantalDieren leaves this flag False and aantalDieren at
        ''' 0, so callers should test the flag before trusting the count.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenSpecified() As Boolean
            Get
                Return Me.aantalDierenFieldSpecified
            End Get
            Set
                Me.aantalDierenFieldSpecified = value
                Me.RaisePropertyChanged("aantalDierenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' aantalDierenOpBedrijf follows the same optional-value pattern, with its own flag, so the
        ''' two counts can be present or absent independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property aantalDierenOpBedrijf() As Integer
            Get
                Return Me.aantalDierenOpBedrijfField
            End Get
            Set
                Me.aantalDierenOpBedrijfField = value
                Me.RaisePropertyChanged("aantalDierenOpBedrijf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenOpBedrijfSpecified() As Boolean
            Get
                Return Me.aantalDierenOpBedrijfFieldSpecified
            End Get
            Set
                Me.aantalDierenOpBedrijfFieldSpecified = value
                Me.RaisePropertyChanged("aantalDierenOpBedrijfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal stores the transport number as an exact decimal value, with no binary rounding;
        ''' like the Integers above, it is emitted only when transportnummerSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property transportnummer() As Decimal
            Get
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
                Me.RaisePropertyChanged("transportnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag must be set along with transportnummer; a value of 0 with the flag True is
        ''' written as a real element, while the flag False suppresses any value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transportnummerSpecified() As Boolean
            Get
                Return Me.transportnummerFieldSpecified
            End Get
            Set
                Me.transportnummerFieldSpecified = value
                Me.RaisePropertyChanged("transportnummerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' groepsgegevens is last at Order 11; as a String it is left out when Nothing and written
        ''' as given otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property groepsgegevens() As String
            Get
                Return Me.groepsgegevensField
            End Get
            Set
                Me.groepsgegevensField = value
                Me.RaisePropertyChanged("groepsgegevens")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised by every setter here, including the four Specified flags, so a listener sees
        ''' value and flag changes as separate notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergroepsgegevensResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first four elements match diergroepsgegevensRequestType in name, type and Order 0 to
        ''' 3. verwerkingsresultaat follows at Order 4, then the animal details from 5 to 9. Unlike
        ''' diergegevensSelResponseType, there are no selDier* elements.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' dierSoort has no Specified flag here either, so a response built without setting it
        ''' still writes 0 at Order 2.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Left Nothing, verwerkingsresultaat is simply omitted from the written XML rather than
        ''' written empty.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierWerknummerField As String
        
        Private geboorteDatumField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places the result directly after the echoed request fields and before
        ''' meldingnummer, which comes at 5 here instead of 8 as in the selection response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same synchronous notification path as the other classes; the field already holds the new
        ''' value when handlers run.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensImportResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensImportRequestType)),  _
     System.SerializableAttribute()>  _
    Partial Public Class diergroepsgegevensRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The XmlInclude attributes on this class let XmlSerializer accept
        ''' diergegevensImportResponseType and diergegevensImportRequestType where this type is
        ''' declared, marking such instances with xsi:type when writing.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Order 0 to 3 gives the full element sequence of this request; any type included through
        ''' XmlInclude is written with these four elements first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Written on every serialization because it is a plain Integer with no Specified flag; 0
        ''' appears when no value was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so the types named in XmlInclude can raise notifications through it if they
        ''' derive from this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
