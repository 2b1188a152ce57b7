' Describes one measure attached to a flag: a code, a description and a start and end date, all
' held as strings. XmlSerializer reads and writes them as child elements in Order 0 to 3, and a
' Nothing value writes no element. Each setter stores its value and raises PropertyChanged with
' the property's name, even when the value is unchanged.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vlagsoortMaatregelType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private maatregelCodeField As String
    
    Private omschrijvingField As String
    
    ''' <summary>
    ''' The dates are plain strings, so no date parsing happens here and their format is whatever
    ''' the XML or the caller supplies.
    ''' </summary>
    Private datumIngangField As String
    
    ''' <summary>
    ''' The class does not check datumEinde against datumIngang; an end date before the start date
    ''' is stored as given.
    ''' </summary>
    Private datumEindeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property maatregelCode() As String
        Get
            Return Me.maatregelCodeField
        End Get
        Set
            Me.maatregelCodeField = value
            Me.RaisePropertyChanged("maatregelCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property omschrijving() As String
        Get
            Return Me.omschrijvingField
        End Get
        Set
            Me.omschrijvingField = value
            Me.RaisePropertyChanged("omschrijving")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property datumIngang() As String
        Get
            Return Me.datumIngangField
        End Get
        Set
            Me.datumIngangField = value
            Me.RaisePropertyChanged("datumIngang")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property datumEinde() As String
        Get
            Return Me.datumEindeField
        End Get
        Set
            Me.datumEindeField = value
            Me.RaisePropertyChanged("datumEinde")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so subclasses can raise the event; RaiseEvent does nothing when no handler is
    ''' attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
