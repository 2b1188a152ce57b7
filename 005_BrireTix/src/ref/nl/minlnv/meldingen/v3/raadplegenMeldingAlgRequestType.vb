' Holds the fields of a raadplegenMeldingAlg request: holder, reporting unit, date bounds, low and
' high melding numbers, animal, second-party and transport selections, a count, indicator strings,
' and two nested groups, statusgegevensType and berichttypegegevensType. XmlSerializer writes the
' 23 elements in the sequence given by Order 0 to 22, and omits selDiersoort and aantal unless
' their Specified flags are True. The XmlInclude entry lets XmlSerializer read and write a
' raadplegenMeldingAlgResponseType wherever this type is declared. That response type inherits all
' these members, so its XML repeats these fields before its own elements.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Namespace ref.nl.minlnv.meldingen.v3
<GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"), _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenMeldingAlgResponseType))>  _
Public Class raadplegenMeldingAlgRequestType
    Inherits System.Object
    Implements INotifyPropertyChanged
    
    ''' <summary>
    ''' Every response object also has this field, because the response type inherits it.
    ''' </summary>
    Private requestIDField As String
    
    Private relatienummerHouderField As String
    
    Private meldingeenheidField As String
    
    Private periodeBegindatumField As String
    
    Private periodeEinddatumField As String
    
    Private gebeurtenisBegindatumField As String
    
    Private gebeurtenisEinddatumField As String
    
    Private selMeldingnummerLaagField As String
    
    Private selMeldingnummerHoogField As String
    
    Private selDiersoortField As Integer
    
    Private selDiersoortFieldSpecified As Boolean
    
    Private selDiercategorieField As String
    
    Private selDierLandcodeField As String
    
    Private selDierLevensnummerField As String
    
    Private selMeldingeenheidTweedePartijField As String
    
    Private selTransKentekenField As String
    
    Private selTransportnummerField As String
    
    ''' <summary>
    ''' Like any Integer field, this defaults to 0, which is why aantalFieldSpecified exists.
    ''' </summary>
    Private aantalField As Integer
    
    Private aantalFieldSpecified As Boolean
    
    ''' <summary>
    ''' The indicator strings carry no type conversion, so any text assigned is written exactly as
    ''' it is.
    ''' </summary>
    Private indEigenMeldingenField As String
    
    Private indAndereMeldingenField As String
    
    Private indAlleenHerstelbaarField As String
    
    Private indHerstelInformatieLeverenField As String
    
    ''' <summary>
    ''' These start as Nothing, and the class never creates the nested objects itself, so callers
    ''' must assign them before setting their members.
    ''' </summary>
    Private statusgegevensField As statusgegevensType
    
    Private berichttypegegevensField As berichttypegegevensType
    
    ''' <summary>
    ''' XmlSerializer writes these elements in ascending Order, and a derived type's elements after
    ''' them. Changing a number here therefore shifts element positions in both request and response
    ''' XML.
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
    Public Property relatienummerHouder() As String
        Get
            Return Me.relatienummerHouderField
        End Get
        Set
            Me.relatienummerHouderField = value
            Me.RaisePropertyChanged("relatienummerHouder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property meldingeenheid() As String
        Get
            Return Me.meldingeenheidField
        End Get
        Set
            Me.meldingeenheidField = value
            Me.RaisePropertyChanged("meldingeenheid")
        End Set
    End Property
    
    ''' <summary>
    ''' Each date bound, like this begin date and periodeEinddatum, is a separate text element. This
    ''' class neither parses the dates nor checks that the begin comes before the end.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property periodeBegindatum() As String
        Get
            Return Me.periodeBegindatumField
        End Get
        Set
            Me.periodeBegindatumField = value
            Me.RaisePropertyChanged("periodeBegindatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property periodeEinddatum() As String
        Get
            Return Me.periodeEinddatumField
        End Get
        Set
            Me.periodeEinddatumField = value
            Me.RaisePropertyChanged("periodeEinddatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property gebeurtenisBegindatum() As String
        Get
            Return Me.gebeurtenisBegindatumField
        End Get
        Set
            Me.gebeurtenisBegindatumField = value
            Me.RaisePropertyChanged("gebeurtenisBegindatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property gebeurtenisEinddatum() As String
        Get
            Return Me.gebeurtenisEinddatumField
        End Get
        Set
            Me.gebeurtenisEinddatumField = value
            Me.RaisePropertyChanged("gebeurtenisEinddatum")
        End Set
    End Property
    
    ''' <summary>
    ''' The melding numbers are held as text, so an ordinal string comparison would put "9" after
    ''' "10". The class itself performs no comparison of the low and high values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property selMeldingnummerLaag() As String
        Get
            Return Me.selMeldingnummerLaagField
        End Get
        Set
            Me.selMeldingnummerLaagField = value
            Me.RaisePropertyChanged("selMeldingnummerLaag")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property selMeldingnummerHoog() As String
        Get
            Return Me.selMeldingnummerHoogField
        End Get
        Set
            Me.selMeldingnummerHoogField = value
            Me.RaisePropertyChanged("selMeldingnummerHoog")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property selDiersoort() As Integer
        Get
            Return Me.selDiersoortField
        End Get
        Set
            Me.selDiersoortField = value
            Me.RaisePropertyChanged("selDiersoort")
        End Set
    End Property
    
    ''' <summary>
    ''' selDiersoort is sent only when this is True. With the flag False, the default 0 stays local
    ''' and no selDiersoort element appears in the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property selDiersoortSpecified() As Boolean
        Get
            Return Me.selDiersoortFieldSpecified
        End Get
        Set
            Me.selDiersoortFieldSpecified = value
            Me.RaisePropertyChanged("selDiersoortSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType integer on a String means the value is written as xs:integer text. The schema
    ''' expects digits, and unlike an Integer field, the text has no size cap.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=10)>  _
    Public Property selDiercategorie() As String
        Get
            Return Me.selDiercategorieField
        End Get
        Set
            Me.selDiercategorieField = value
            Me.RaisePropertyChanged("selDiercategorie")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property selDierLandcode() As String
        Get
            Return Me.selDierLandcodeField
        End Get
        Set
            Me.selDierLandcodeField = value
            Me.RaisePropertyChanged("selDierLandcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property selDierLevensnummer() As String
        Get
            Return Me.selDierLevensnummerField
        End Get
        Set
            Me.selDierLevensnummerField = value
            Me.RaisePropertyChanged("selDierLevensnummer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property selMeldingeenheidTweedePartij() As String
        Get
            Return Me.selMeldingeenheidTweedePartijField
        End Get
        Set
            Me.selMeldingeenheidTweedePartijField = value
            Me.RaisePropertyChanged("selMeldingeenheidTweedePartij")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property selTransKenteken() As String
        Get
            Return Me.selTransKentekenField
        End Get
        Set
            Me.selTransKentekenField = value
            Me.RaisePropertyChanged("selTransKenteken")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike transportnummer in meldinggegevensType, which is a Decimal with a Specified flag,
    ''' this selection value is text. XmlSerializer writes it whenever it is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property selTransportnummer() As String
        Get
            Return Me.selTransportnummerField
        End Get
        Set
            Me.selTransportnummerField = value
            Me.RaisePropertyChanged("selTransportnummer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property aantal() As Integer
        Get
            Return Me.aantalField
        End Get
        Set
            Me.aantalField = value
            Me.RaisePropertyChanged("aantal")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same rule as selDiersoortSpecified. aantal = 50 with this flag False sends no
    ''' aantal element, and a reply without the element leaves aantal at 0 and the flag False.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property indEigenMeldingen() As String
        Get
            Return Me.indEigenMeldingenField
        End Get
        Set
            Me.indEigenMeldingenField = value
            Me.RaisePropertyChanged("indEigenMeldingen")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property indAndereMeldingen() As String
        Get
            Return Me.indAndereMeldingenField
        End Get
        Set
            Me.indAndereMeldingenField = value
            Me.RaisePropertyChanged("indAndereMeldingen")
        End Set
    End Property
    
    ''' <summary>
    ''' This indicator is typed xs:integer while still held as text. Its neighbours
    ''' indEigenMeldingen and indAndereMeldingen have no DataType and are written as xs:string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=19)>  _
    Public Property indAlleenHerstelbaar() As String
        Get
            Return Me.indAlleenHerstelbaarField
        End Get
        Set
            Me.indAlleenHerstelbaarField = value
            Me.RaisePropertyChanged("indAlleenHerstelbaar")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property indHerstelInformatieLeveren() As String
        Get
            Return Me.indHerstelInformatieLeverenField
        End Get
        Set
            Me.indHerstelInformatieLeverenField = value
            Me.RaisePropertyChanged("indHerstelInformatieLeveren")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to Nothing omits the whole statusgegevens element. Assigning a new instance
    ''' raises PropertyChanged here, but later changes to that instance's selMeldingStatus raise
    ''' only its own event.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property statusgegevens() As statusgegevensType
        Get
            Return Me.statusgegevensField
        End Get
        Set
            Me.statusgegevensField = value
            Me.RaisePropertyChanged("statusgegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Written last, after statusgegevens. The berichttypegegevensType object is held by reference,
    ''' so one instance assigned to two requests is serialized into both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property berichttypegegevens() As berichttypegegevensType
        Get
            Return Me.berichttypegegevensField
        End Get
        Set
            Me.berichttypegegevensField = value
            Me.RaisePropertyChanged("berichttypegegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' raadplegenMeldingAlgResponseType raises this same event for its own two properties, because
    ''' it calls the inherited RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Not Overridable, so derived types share exactly this notice behaviour. The event args carry
    ''' only the property name, not the old or new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
