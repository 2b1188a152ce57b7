' Holds data classes that XmlSerializer maps to and from elements of one target XML namespace,
' with each element's position fixed by its property's Order value. Every property pairs a private
' backing field with a getter that returns it and a setter that stores the value and then raises
' PropertyChanged with the property's name, so listeners see each assignment. Optional value-type
' elements use a companion Specified Boolean, marked XmlIgnore, that decides whether the element
' is written at all. The Geboorte response repeats the Geboorte request's fifteen elements itself.
' diergegevensDoodResponseType instead inherits diergegevensDoodRequestType and adds its own
' elements after the inherited ones.
Option Strict On
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class transportDoodGegevensType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The backing fields hold raw values and nothing in this class checks them. A string left as
    ''' Nothing is not written by XmlSerializer, so an unset element is simply absent from the
    ''' output.
    ''' </summary>
    Private transTijdstipVertrekField As String
    
    ''' <summary>
    ''' This field is a String even though the element is an XML integer; the DataType on its
    ''' property is what tells XmlSerializer the schema type.
    ''' </summary>
    Private dierCategorieField As String
    
    Private groepsgegevensField As String
    
    ''' <summary>
    ''' Integer has no empty state, so 0 here cannot mean "not given". The companion flag below
    ''' carries that meaning instead.
    ''' </summary>
    Private aantalDierenField As Integer
    
    ''' <summary>
    ''' Defaults to False, so a new instance writes no aantalDieren element until this flag is set.
    ''' </summary>
    Private aantalDierenFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transTijdstipVertrek() As String
        Get
            Return Me.transTijdstipVertrekField
        End Get
        Set
            ' The value is stored before the event fires, so a handler that reads
            ' transTijdstipVertrek sees the new value. The event fires on every assignment,
            ' including one that repeats the current value.
            Me.transTijdstipVertrekField = value
            Me.RaisePropertyChanged("transTijdstipVertrek")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            ' The element is typed xs:integer, which has no fixed range, so XmlSerializer holds it
            ' as a String. The text must be an integer lexical form, for example "3", for the XML
            ' to match the schema type.
            Me.dierCategorieField = value
            Me.RaisePropertyChanged("dierCategorie")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            ' A Nothing value leaves groepsgegevens out of the XML. An empty string is still
            ' written as an empty element.
            Me.groepsgegevensField = value
            Me.RaisePropertyChanged("groepsgegevens")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            ' Assigning aantalDieren does not touch aantalDierenSpecified. For example,
            ' aantalDieren = 12 with the flag still False serializes with no aantalDieren element,
            ' and reading that XML back gives 0 and False. Set both to send a count.
            Me.aantalDierenField = value
            Me.RaisePropertyChanged("aantalDieren")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenSpecified() As Boolean
        Get
            ' XmlSerializer reads this flag while writing and sets it to True when it reads an
            ' aantalDieren element. XmlIgnore keeps the flag itself out of the XML, which is also
            ' why it needs no Order value.
            Return Me.aantalDierenFieldSpecified
        End Get
        Set
            Me.aantalDierenFieldSpecified = value
            ' This setter raises its own notification. Changing aantalDieren alone never notifies
            ' listeners about this flag.
            Me.RaisePropertyChanged("aantalDierenSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every property setter of this class through RaisePropertyChanged, once per
    ''' assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Listeners match on the name string, so it must equal the property name exactly; a typo would
    ''' leave bound listeners stale. RaiseEvent does nothing when no handler is attached, so no null
    ''' check is needed before it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class diergegevensGeboorteResponseType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries 26 elements with Order 0 through 25. The first fifteen match
    ''' diergegevensGeboorteRequestType in name, type and position, but they are declared again here
    ''' rather than inherited, so keeping the two classes in step is a manual task.
    ''' </summary>
    Private selDierLandcodeField As String
    
    Private selDierLevensnummerField As String
    
    Private selDierWerknummerField As String
    
    ''' <summary>
    ''' dierSoort is an Integer with no Specified companion, so it is always written. A new instance
    ''' therefore emits dierSoort with the value 0.
    ''' </summary>
    Private dierSoortField As Integer
    
    Private dierCategorieField As String
    
    Private meldingnummerOorsprongField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private geboortedatumField As String
    
    Private selMoederLandcodeField As String
    
    Private selMoederLevensnummerField As String
    
    Private selMoederWerknummerField As String
    
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    Private dierAliasWerknummerField As String
    
    Private dierLandcodeField As String
    
    Private dierLevensnummerField As String
    
    Private dierWerknummerField As String
    
    ''' <summary>
    ''' This is a reference to a nested complex element. While it is Nothing, XmlSerializer writes
    ''' no verwerkingsresultaat element.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private meldingnummerField As String
    
    Private moederGeboortedatumField As String
    
    Private moederGeslachtField As String
    
    Private moederHaarkleurField As String
    
    Private moederLandcodeField As String
    
    Private moederLevensnummerField As String
    
    Private moederWerknummerField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property selDierWerknummer() As String
        Get
            Return Me.selDierWerknummerField
        End Get
        Set
            ' Once Order is used on one element member, XmlSerializer requires it on every element
            ' member of the class. A new serialized property without an Order value would make the
            ' serializer reject the class.
            Me.selDierWerknummerField = value
            Me.RaisePropertyChanged("selDierWerknummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dierSoort() As Integer
        Get
            Return Me.dierSoortField
        End Get
        Set
            ' The value is stored before the notification, so handlers read the updated dierSoort.
            Me.dierSoortField = value
            Me.RaisePropertyChanged("dierSoort")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            ' The element is typed xs:integer but held as a String, so digits such as "2" are
            ' expected rather than a numeric type.
            Me.dierCategorieField = value
            Me.RaisePropertyChanged("dierCategorie")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property meldingnummerOorsprong() As String
        Get
            Return Me.meldingnummerOorsprongField
        End Get
        Set
            Me.meldingnummerOorsprongField = value
            Me.RaisePropertyChanged("meldingnummerOorsprong")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property geboortedatum() As String
        Get
            Return Me.geboortedatumField
        End Get
        Set
            ' geboortedatum is plain text. Its date format is not checked here, and the string
            ' goes to the XML as given.
            Me.geboortedatumField = value
            Me.RaisePropertyChanged("geboortedatum")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property selMoederLandcode() As String
        Get
            Return Me.selMoederLandcodeField
        End Get
        Set
            Me.selMoederLandcodeField = value
            Me.RaisePropertyChanged("selMoederLandcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property selMoederLevensnummer() As String
        Get
            Return Me.selMoederLevensnummerField
        End Get
        Set
            Me.selMoederLevensnummerField = value
            Me.RaisePropertyChanged("selMoederLevensnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property selMoederWerknummer() As String
        Get
            Return Me.selMoederWerknummerField
        End Get
        Set
            Me.selMoederWerknummerField = value
            Me.RaisePropertyChanged("selMoederWerknummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
            Me.RaisePropertyChanged("dierAliasLandcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
            Me.RaisePropertyChanged("dierAliasLevensnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property dierAliasWerknummer() As String
        Get
            Return Me.dierAliasWerknummerField
        End Get
        Set
            Me.dierAliasWerknummerField = value
            Me.RaisePropertyChanged("dierAliasWerknummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property dierLandcode() As String
        Get
            Return Me.dierLandcodeField
        End Get
        Set
            ' The dier identity elements start at position 15, right after the fifteen elements
            ' shared with the request. Renumbering them would change where they sit in the XML
            ' sequence.
            Me.dierLandcodeField = value
            Me.RaisePropertyChanged("dierLandcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property dierLevensnummer() As String
        Get
            Return Me.dierLevensnummerField
        End Get
        Set
            Me.dierLevensnummerField = value
            Me.RaisePropertyChanged("dierLevensnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property dierWerknummer() As String
        Get
            Return Me.dierWerknummerField
        End Get
        Set
            Me.dierWerknummerField = value
            Me.RaisePropertyChanged("dierWerknummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            ' Replacing the nested object raises one notification for verwerkingsresultaat.
            ' Changes made inside the nested object do not raise anything on this class.
            Me.verwerkingsresultaatField = value
            Me.RaisePropertyChanged("verwerkingsresultaat")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            ' meldingnummer sits at position 19, between verwerkingsresultaat and the moeder
            ' elements, and XmlSerializer writes it in that order.
            Me.meldingnummerField = value
            Me.RaisePropertyChanged("meldingnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property moederGeboortedatum() As String
        Get
            Return Me.moederGeboortedatumField
        End Get
        Set
            ' The moeder elements run from Order 20 to 25, after the shared fifteen, so the
            ' selMoeder elements at 9 to 11 come well before them in the XML.
            Me.moederGeboortedatumField = value
            Me.RaisePropertyChanged("moederGeboortedatum")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property moederGeslacht() As String
        Get
            Return Me.moederGeslachtField
        End Get
        Set
            Me.moederGeslachtField = value
            Me.RaisePropertyChanged("moederGeslacht")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property moederHaarkleur() As String
        Get
            Return Me.moederHaarkleurField
        End Get
        Set
            Me.moederHaarkleurField = value
            Me.RaisePropertyChanged("moederHaarkleur")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property moederLandcode() As String
        Get
            Return Me.moederLandcodeField
        End Get
        Set
            Me.moederLandcodeField = value
            Me.RaisePropertyChanged("moederLandcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property moederLevensnummer() As String
        Get
            Return Me.moederLevensnummerField
        End Get
        Set
            Me.moederLevensnummerField = value
            Me.RaisePropertyChanged("moederLevensnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property moederWerknummer() As String
        Get
            Return Me.moederWerknummerField
        End Get
        Set
            Me.moederWerknummerField = value
            Me.RaisePropertyChanged("moederWerknummer")
        End Set
    End Property
    
    ''' <summary>
    ''' Shared by all 26 setters of this class, and raised once per assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this instance, so one handler attached to several objects can tell them
        ' apart.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class diergegevensGeboorteRequestType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries 15 elements with Order 0 through 14, and they appear in that sequence in the XML.
    ''' dierSoort is its only value-type element and has no Specified flag.
    ''' </summary>
    Private selDierLandcodeField As String
    
    Private selDierLevensnummerField As String
    
    Private selDierWerknummerField As String
    
    Private dierSoortField As Integer
    
    Private dierCategorieField As String
    
    Private meldingnummerOorsprongField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private geboortedatumField As String
    
    Private selMoederLandcodeField As String
    
    Private selMoederLevensnummerField As String
    
    Private selMoederWerknummerField As String
    
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    Private dierAliasWerknummerField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dierSoort() As Integer
        Get
            Return Me.dierSoortField
        End Get
        Set
            ' Because dierSoort has no Specified flag, it cannot be left out; a value of 0 is
            ' written like any other number.
            Me.dierSoortField = value
            Me.RaisePropertyChanged("dierSoort")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            ' The element is typed xs:integer but held as a String, and the text is passed to the
            ' XML as given.
            Me.dierCategorieField = value
            Me.RaisePropertyChanged("dierCategorie")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property meldingnummerOorsprong() As String
        Get
            Return Me.meldingnummerOorsprongField
        End Get
        Set
            Me.meldingnummerOorsprongField = value
            Me.RaisePropertyChanged("meldingnummerOorsprong")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property geboortedatum() As String
        Get
            Return Me.geboortedatumField
        End Get
        Set
            ' A Nothing geboortedatum is omitted from the request XML; an empty string is written
            ' as an empty element.
            Me.geboortedatumField = value
            Me.RaisePropertyChanged("geboortedatum")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property selMoederLandcode() As String
        Get
            Return Me.selMoederLandcodeField
        End Get
        Set
            Me.selMoederLandcodeField = value
            Me.RaisePropertyChanged("selMoederLandcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property selMoederLevensnummer() As String
        Get
            Return Me.selMoederLevensnummerField
        End Get
        Set
            Me.selMoederLevensnummerField = value
            Me.RaisePropertyChanged("selMoederLevensnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property selMoederWerknummer() As String
        Get
            Return Me.selMoederWerknummerField
        End Get
        Set
            Me.selMoederWerknummerField = value
            Me.RaisePropertyChanged("selMoederWerknummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
            ' The three dierAlias elements, at Order 12 to 14, close this class's sequence.
            Me.RaisePropertyChanged("dierAliasLandcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
            Me.RaisePropertyChanged("dierAliasLevensnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property dierAliasWerknummer() As String
        Get
            Return Me.dierAliasWerknummerField
        End Get
        Set
            Me.dierAliasWerknummerField = value
            Me.RaisePropertyChanged("dierAliasWerknummer")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by each of the 15 setters, once per assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Protected, so a derived class can raise this event without redeclaring it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class diergegevensDoodResponseType
    Inherits diergegevensDoodRequestType
    
    ''' <summary>
    ''' This class declares no event and no RaisePropertyChanged of its own, so its setters call the
    ''' inherited RaisePropertyChanged. Its Order values restart at 0 because XmlSerializer writes
    ''' the inherited elements first and then these, so Order only ranks elements within this class.
    ''' </summary>
    Private dierLandcodeField As String
    
    Private dierLevensnummerField As String
    
    ''' <summary>
    ''' This is a nested complex element that is left out of the XML while it is Nothing.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private meldingnummerField As String
    
    Private geboorteDatumField As String
    
    Private dierHaarkleurField As String
    
    Private dierGeslachtField As String
    
    Private dierWerknummerField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property dierLandcode() As String
        Get
            Return Me.dierLandcodeField
        End Get
        Set
            Me.dierLandcodeField = value
            ' The notification goes out on the inherited PropertyChanged event, so a handler
            ' attached to a response instance receives both inherited and derived property names.
            Me.RaisePropertyChanged("dierLandcode")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            Me.verwerkingsresultaatField = value
            ' Replacing the nested result raises one notification. Edits made inside the nested
            ' object raise nothing here.
            Me.RaisePropertyChanged("verwerkingsresultaat")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            Me.meldingnummerField = value
            Me.RaisePropertyChanged("meldingnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property geboorteDatum() As String
        Get
            ' The element name geboorteDatum has a capital D, unlike geboortedatum in the Geboorte
            ' classes. XML names are case-sensitive, so the two must not be unified.
            Return Me.geboorteDatumField
        End Get
        Set
            ' The property name passed here matches the capitalised spelling, so listeners must
            ' use geboorteDatum for this class.
            Me.geboorteDatumField = value
            Me.RaisePropertyChanged("geboorteDatum")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
            Me.RaisePropertyChanged("dierHaarkleur")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property dierWerknummer() As String
        Get
            Return Me.dierWerknummerField
        End Get
        Set
            ' dierWerknummer at Order 7 is the last element of this class. In the XML it comes
            ' after every inherited element.
            Me.dierWerknummerField = value
            Me.RaisePropertyChanged("dierWerknummer")
        End Set
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class transportImportGegevensType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds three optional value-type elements, aantalDieren, aantalDierenOpBedrijf and
    ''' transportnummer. Each has an XmlIgnore Specified flag that must be True for the element to
    ''' be written.
    ''' </summary>
    Private importdatumField As String
    
    ''' <summary>
    ''' A Nothing transKenteken is omitted, and the string is written as given when set.
    ''' </summary>
    Private transKentekenField As String
    
    Private dierCategorieField As String
    
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    ''' <summary>
    ''' A separate count from aantalDieren, with its own flag. Setting one flag has no effect on the
    ''' other element.
    ''' </summary>
    Private aantalDierenOpBedrijfField As Integer
    
    Private aantalDierenOpBedrijfFieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal maps to xs:decimal, and like the counts it cannot express absence, so the flag below
    ''' decides whether the element is written.
    ''' </summary>
    Private transportnummerField As Decimal
    
    Private transportnummerFieldSpecified As Boolean
    
    Private groepsgegevensField As String
    
    Private nummerGezondheidscertificaatField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property importdatum() As String
        Get
            Return Me.importdatumField
        End Get
        Set
            Me.importdatumField = value
            Me.RaisePropertyChanged("importdatum")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property transKenteken() As String
        Get
            Return Me.transKentekenField
        End Get
        Set
            Me.transKentekenField = value
            Me.RaisePropertyChanged("transKenteken")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            ' The element is typed xs:integer but held as a String, so the text must be an integer
            ' form for the XML to match its schema type.
            Me.dierCategorieField = value
            Me.RaisePropertyChanged("dierCategorie")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            ' Setting aantalDieren leaves aantalDierenSpecified unchanged, so a count assigned
            ' without also setting the flag is silently dropped from the XML.
            Me.aantalDierenField = value
            Me.RaisePropertyChanged("aantalDieren")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property aantalDierenOpBedrijf() As Integer
        Get
            Return Me.aantalDierenOpBedrijfField
        End Get
        Set
            ' For example, aantalDierenOpBedrijf = 40 with its flag still False writes no element,
            ' and reading the XML back gives 0 and False.
            Me.aantalDierenOpBedrijfField = value
            Me.RaisePropertyChanged("aantalDierenOpBedrijf")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aantalDierenOpBedrijfSpecified() As Boolean
        Get
            Return Me.aantalDierenOpBedrijfFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this flag to True when aantalDierenOpBedrijf is present in the
            ' XML it reads, and leaves it False when the element is absent.
            Me.aantalDierenOpBedrijfFieldSpecified = value
            Me.RaisePropertyChanged("aantalDierenOpBedrijfSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property transportnummer() As Decimal
        Get
            Return Me.transportnummerField
        End Get
        Set
            ' A transportnummer of 0 with the flag True is written as a real 0 value. With the
            ' flag False, nothing is written.
            Me.transportnummerField = value
            Me.RaisePropertyChanged("transportnummer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transportnummerSpecified() As Boolean
        Get
            Return Me.transportnummerFieldSpecified
        End Get
        Set
            ' XmlSerializer checks this flag before writing transportnummer at Order 5. The flag
            ' itself stays out of the XML.
            Me.transportnummerFieldSpecified = value
            Me.RaisePropertyChanged("transportnummerSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            ' groepsgegevens sits at Order 6, after the optional numeric elements. When those are
            ' absent, it follows transKenteken and dierCategorie directly.
            Me.groepsgegevensField = value
            Me.RaisePropertyChanged("groepsgegevens")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property nummerGezondheidscertificaat() As String
        Get
            Return Me.nummerGezondheidscertificaatField
        End Get
        Set
            ' nummerGezondheidscertificaat is the last element in the sequence, and it is left out
            ' when the value is Nothing.
            Me.nummerGezondheidscertificaatField = value
            Me.RaisePropertyChanged("nummerGezondheidscertificaat")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by each setter of this class, including the three Specified flags.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the thread that made the assignment, before the setter
        ' returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
