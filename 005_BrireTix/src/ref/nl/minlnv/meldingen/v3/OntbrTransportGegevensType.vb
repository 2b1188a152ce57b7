' Holds one transport record for a missing-reports lookup, as a plain data object that
' XmlSerializer reads from and writes to XML. Each public property wraps a private field. On every
' set it also raises PropertyChanged with the property's own name, so bound views refresh. The
' Order values fix the child elements in sequence 0 to 12. The three numeric values are each
' paired with a Specified flag that decides whether the element appears in the XML at all.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
''' The XmlType namespace decides which XML this type binds to, so changing the string changes which
''' documents deserialize into it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class ontbrTransportGegevensType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private signaleringCodeRedenField As String
    
    Private indOntbrekendeGeboortemeldingField As String
    
    Private signaleringTypeAanleidingField As String
    
    Private berichttypeField As String
    
    Private meldingeenheidTweedePartijField As String
    
    Private telefoonMEField As String
    
    Private gebeurtenisdatumField As String
    
    ''' <summary>
    ''' An Integer defaults to 0, so on its own it cannot tell an unset species from a real 0;
    ''' dierSoortFieldSpecified carries that difference.
    ''' </summary>
    Private dierSoortField As Integer
    
    Private dierSoortFieldSpecified As Boolean
    
    Private aantalDierenField As Integer
    
    Private aantalDierenFieldSpecified As Boolean
    
    ''' <summary>
    ''' Being Decimal, the transport number loses any leading zeros on a round trip, since "00123"
    ''' is read as 123 and written back as "123".
    ''' </summary>
    Private transportnummerField As Decimal
    
    Private transportnummerFieldSpecified As Boolean
    
    Private dierCategorieField As String
    
    Private groepsgegevensField As String
    
    Private kentekenField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property signaleringCodeReden() As String
        Get
            Return Me.signaleringCodeRedenField
        End Get
        Set
            Me.signaleringCodeRedenField = value
            ' The setter does not compare old and new values, so PropertyChanged fires on every
            ' assignment, even one that stores the same value.
            Me.RaisePropertyChanged("signaleringCodeReden")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property indOntbrekendeGeboortemelding() As String
        Get
            Return Me.indOntbrekendeGeboortemeldingField
        End Get
        Set
            Me.indOntbrekendeGeboortemeldingField = value
            Me.RaisePropertyChanged("indOntbrekendeGeboortemelding")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property signaleringTypeAanleiding() As String
        Get
            Return Me.signaleringTypeAanleidingField
        End Get
        Set
            Me.signaleringTypeAanleidingField = value
            Me.RaisePropertyChanged("signaleringTypeAanleiding")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property berichttype() As String
        Get
            Return Me.berichttypeField
        End Get
        Set
            Me.berichttypeField = value
            Me.RaisePropertyChanged("berichttype")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property meldingeenheidTweedePartij() As String
        Get
            Return Me.meldingeenheidTweedePartijField
        End Get
        Set
            Me.meldingeenheidTweedePartijField = value
            Me.RaisePropertyChanged("meldingeenheidTweedePartij")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property telefoonME() As String
        Get
            Return Me.telefoonMEField
        End Get
        Set
            Me.telefoonMEField = value
            Me.RaisePropertyChanged("telefoonME")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property gebeurtenisdatum() As String
        Get
            Return Me.gebeurtenisdatumField
        End Get
        Set
            Me.gebeurtenisdatumField = value
            Me.RaisePropertyChanged("gebeurtenisdatum")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this value does not set dierSoortSpecified, so dierSoort = 2 with the flag left
    ''' False still writes no dierSoort element; callers must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
    ''' XmlIgnore keeps the flag out of the XML. XmlSerializer finds it by the XxxSpecified naming
    ''' pattern: it writes dierSoort only when the flag is True, and sets the flag to True when the
    ''' element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dierSoortSpecified() As Boolean
        Get
            Return Me.dierSoortFieldSpecified
        End Get
        Set
            Me.dierSoortFieldSpecified = value
            Me.RaisePropertyChanged("dierSoortSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with aantalDierenSpecified in the same way, so a count of 0 is only sent when that
    ''' flag is True.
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
    ''' Paired with transportnummerSpecified; while that flag is False the number is left out of the
    ''' XML, whatever value is stored here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
    
    ''' <summary>
    ''' The schema's integer element is mapped to a String, so the text is not converted to a .NET
    ''' numeric type and no Int32 range applies here. A Nothing value writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=10)>  _
    Public Property dierCategorie() As String
        Get
            Return Me.dierCategorieField
        End Get
        Set
            Me.dierCategorieField = value
            Me.RaisePropertyChanged("dierCategorie")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' This is the last element, at Order 12, so any element added after it needs Order 13 or
    ''' higher to keep the sequence unique.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property kenteken() As String
        Get
            Return Me.kentekenField
        End Get
        Set
            Me.kentekenField = value
            Me.RaisePropertyChanged("kenteken")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that derived classes can raise the event. A VB RaiseEvent with no attached
    ''' handler does nothing, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
