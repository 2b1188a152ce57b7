' Describes one melding as it appears inside a raadplegenMeldingAlgResponseType, where it is one
' of the repeated meldinggegevens elements. Its eighteen elements are read and written in the
' order of their Order numbers 0 to 17, and most of them are plain text. transportnummer and
' diersoort are numeric, and each has an XmlIgnore Specified flag that controls whether it appears
' in the XML. Each setter stores the value and then raises PropertyChanged with the property's own
' name, so a bound view sees every change, including those made while the object is deserialized.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Namespace ref.nl.minlnv.meldingen.v3
<GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class meldinggegevensType
    Inherits System.Object
    Implements INotifyPropertyChanged
    
    Private berichttypeField As String
    
    Private vlagsoortCodeRedenField As String
    
    Private meldingeenheidTweedePartijField As String
    
    Private transKentekenField As String
    
    Private naamMeTweedePartijField As String
    
    ''' <summary>
    ''' Decimal keeps the transport number exact. Its default of 0 is written only when
    ''' transportnummerFieldSpecified is True.
    ''' </summary>
    Private transportnummerField As Decimal
    
    Private transportnummerFieldSpecified As Boolean
    
    Private dierLandcodeField As String
    
    Private dierLevensnummerField As String
    
    Private diersoortField As Integer
    
    Private diersoortFieldSpecified As Boolean
    
    Private dierCategorieField As String
    
    Private gebeurtenisdatumField As String
    
    Private herstelIndicatorField As String
    
    Private meldingStatusField As String
    
    Private meldingnummerField As String
    
    Private meldingnummerMatchField As String
    
    Private indOntbrekendeGeboortemeldingField As String
    
    Private indHerstelMogelijkhedenField As String
    
    Private indIntrekbaarField As String
    
    ''' <summary>
    ''' XmlSerializer writes the elements of this class in ascending Order, so this one always comes
    ''' first and indIntrekbaar, at 17, comes last.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property berichttype() As String
        Get
            Return Me.berichttypeField
        End Get
        Set
            Me.berichttypeField = value
            Me.RaisePropertyChanged("berichttype")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property vlagsoortCodeReden() As String
        Get
            Return Me.vlagsoortCodeRedenField
        End Get
        Set
            Me.vlagsoortCodeRedenField = value
            Me.RaisePropertyChanged("vlagsoortCodeReden")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property meldingeenheidTweedePartij() As String
        Get
            Return Me.meldingeenheidTweedePartijField
        End Get
        Set
            Me.meldingeenheidTweedePartijField = value
            Me.RaisePropertyChanged("meldingeenheidTweedePartij")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property transKenteken() As String
        Get
            Return Me.transKentekenField
        End Get
        Set
            Me.transKentekenField = value
            Me.RaisePropertyChanged("transKenteken")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property naamMeTweedePartij() As String
        Get
            Return Me.naamMeTweedePartijField
        End Get
        Set
            Me.naamMeTweedePartijField = value
            Me.RaisePropertyChanged("naamMeTweedePartij")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 places this element after naamMeTweedePartij and before dierLandcode, so renumbering
    ''' it moves the element within the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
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
    ''' When this is False, the transportnummer element is left out on writing. On reading,
    ''' XmlSerializer sets it to True only if the element was present. Callers filling a melding
    ''' must set it alongside transportnummer: transportnummer = 12345 with this flag False yields
    ''' no element.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property dierLandcode() As String
        Get
            Return Me.dierLandcodeField
        End Get
        Set
            Me.dierLandcodeField = value
            Me.RaisePropertyChanged("dierLandcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property dierLevensnummer() As String
        Get
            Return Me.dierLevensnummerField
        End Get
        Set
            Me.dierLevensnummerField = value
            Me.RaisePropertyChanged("dierLevensnummer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property diersoort() As Integer
        Get
            Return Me.diersoortField
        End Get
        Set
            Me.diersoortField = value
            Me.RaisePropertyChanged("diersoort")
        End Set
    End Property
    
    ''' <summary>
    ''' Works like transportnummerSpecified, but for diersoort. A response without a diersoort
    ''' element leaves diersoort at 0 and this flag False, so check the flag before treating 0 as a
    ''' real value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property diersoortSpecified() As Boolean
        Get
            Return Me.diersoortFieldSpecified
        End Get
        Set
            Me.diersoortFieldSpecified = value
            Me.RaisePropertyChanged("diersoortSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The schema type is xs:integer, but the value is kept as a String, so digit strings longer
    ''' than Integer or Long could hold pass through unchanged. This class does no validation of the
    ''' text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)>  _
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
    ''' The event date is passed through as text without any date parsing, so its format is whatever
    ''' the XML carries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property gebeurtenisdatum() As String
        Get
            Return Me.gebeurtenisdatumField
        End Get
        Set
            Me.gebeurtenisdatumField = value
            Me.RaisePropertyChanged("gebeurtenisdatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property herstelIndicator() As String
        Get
            Return Me.herstelIndicatorField
        End Get
        Set
            Me.herstelIndicatorField = value
            Me.RaisePropertyChanged("herstelIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property meldingStatus() As String
        Get
            Return Me.meldingStatusField
        End Get
        Set
            Me.meldingStatusField = value
            Me.RaisePropertyChanged("meldingStatus")
        End Set
    End Property
    
    ''' <summary>
    ''' The melding number is also plain text, so leading zeros in the received value are kept
    ''' exactly as sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            Me.meldingnummerField = value
            Me.RaisePropertyChanged("meldingnummer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property meldingnummerMatch() As String
        Get
            Return Me.meldingnummerMatchField
        End Get
        Set
            Me.meldingnummerMatchField = value
            Me.RaisePropertyChanged("meldingnummerMatch")
        End Set
    End Property
    
    ''' <summary>
    ''' The indicator elements at Order 15 to 17 are plain strings, so any yes/no encoding lives in
    ''' the XML values, not in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property indOntbrekendeGeboortemelding() As String
        Get
            Return Me.indOntbrekendeGeboortemeldingField
        End Get
        Set
            Me.indOntbrekendeGeboortemeldingField = value
            Me.RaisePropertyChanged("indOntbrekendeGeboortemelding")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property indHerstelMogelijkheden() As String
        Get
            Return Me.indHerstelMogelijkhedenField
        End Get
        Set
            Me.indHerstelMogelijkhedenField = value
            Me.RaisePropertyChanged("indHerstelMogelijkheden")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property indIntrekbaar() As String
        Get
            Return Me.indIntrekbaarField
        End Get
        Set
            Me.indIntrekbaarField = value
            Me.RaisePropertyChanged("indIntrekbaar")
        End Set
    End Property
    
    ''' <summary>
    ''' The event is declared per object, so listeners attach to each melding separately. A melding
    ''' held in a response array is not watched through the response's own event.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived types can raise the same event. When there are no subscribers,
    ''' RaiseEvent does nothing, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
