' Holds the group data of one inbound transport as a data object that XmlSerializer maps to and
' from elements in the meldingen_v3_0 namespace. Each property wraps one private field. Every
' setter stores the value and then raises PropertyChanged with the property's own name, so bound
' views see each assignment. The Order values 0 to 8 fix the order of the elements in the XML.
' Each of the three numeric values pairs with a Boolean ...Specified flag that decides whether
' XmlSerializer writes its element, so a caller who sets a number must also set its flag.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Groepsgegevens van een aanvoertransport
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class transportAanvoerGegevensType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aanvoerdatumField As String
    
    Private meldingeenheidHerkomstField As String
    
    Private transKentekenField As String
    
    Private transTijdstipVertrekField As String
    
    Private dierCategorieField As String
    
    ''' <summary>
    ''' Integer defaults to 0, so the field alone cannot tell an absent count from a real zero;
    ''' aantalDierenFieldSpecified records that difference.
    ''' </summary>
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    Private aantalDierenOpBedrijfField As Integer
    
    Private aantalDierenOpBedrijfFieldSpecified As Boolean
    
    Private transportnummerField As Decimal
    
    Private transportnummerFieldSpecified As Boolean
    
    Private groepsgegevensField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aanvoerdatum() As String
        Get
            Return Me.aanvoerdatumField
        End Get
        Set
            Me.aanvoerdatumField = value
            ' Raised on every assignment, even when the new value equals the old one, because the
            ' setter makes no comparison.
            Me.RaisePropertyChanged("aanvoerdatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property meldingeenheidHerkomst() As String
        Get
            Return Me.meldingeenheidHerkomstField
        End Get
        Set
            Me.meldingeenheidHerkomstField = value
            Me.RaisePropertyChanged("meldingeenheidHerkomst")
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
    ''' DataType integer maps the element to xs:integer while the value stays a String, so the
    ''' digits are carried as text rather than parsed into a .NET number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
            Me.RaisePropertyChanged("dierCategorie")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property aantalDieren() As Integer
        Get
            Return Me.aantalDierenField
        End Get
        Set
            ' Setting the count does not set aantalDierenSpecified; while that flag is False,
            ' XmlSerializer leaves the element out, so a count of 12 set here alone is never
            ' written.
            Me.aantalDierenField = value
            Me.RaisePropertyChanged("aantalDieren")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML; XmlSerializer finds it by name, the member name
    ''' plus Specified, and sets it to True when it reads an aantalDieren element.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property aantalDierenOpBedrijf() As Integer
        Get
            Return Me.aantalDierenOpBedrijfField
        End Get
        Set
            Me.aantalDierenOpBedrijfField = value
            Me.RaisePropertyChanged("aantalDierenOpBedrijf")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as aantalDierenSpecified: it must be True for aantalDierenOpBedrijf to be
    ''' written, and reading sets it when the element is present.
    ''' </summary>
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
    ''' Decimal holds the transport number exactly, without binary rounding; like the counts, it is
    ''' written only when transportnummerSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property transportnummer() As Decimal
        Get
            Return Me.transportnummerField
        End Get
        Set
            Me.transportnummerField = value
            Me.RaisePropertyChanged("transportnummer")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property groepsgegevens() As String
        Get
            Return Me.groepsgegevensField
        End Get
        Set
            Me.groepsgegevensField = value
            Me.RaisePropertyChanged("groepsgegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared here to implement INotifyPropertyChanged; RaiseEvent does nothing while no handler
    ''' has subscribed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter passes its property name as a literal string, so renaming a property means
    ''' changing that string too, or listeners receive the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
