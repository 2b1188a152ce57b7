' Holds two text values that are read from and written to one XML element in the meldingen_v3_0
' namespace, in the element order given by the Order arguments. Each assignment notifies
' listeners. A raadplegenMeldingAlgRequestType carries one instance of it as its
' berichttypegegevens element.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Namespace ref.nl.minlnv.meldingen.v3
<GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class berichttypegegevensType
    Inherits System.Object
    Implements INotifyPropertyChanged
    
    Private selBerichttypeField As String
    
    Private indOntbrekendeGeboortemeldingField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property selBerichttype() As String
        Get
            Return Me.selBerichttypeField
        End Get
        Set
            Me.selBerichttypeField = value
            ' The change notice fires on every assignment, even when the new value equals the old
            ' one. It also fires while XmlSerializer fills the object during reading, because the
            ' serializer sets values through these setters.
            Me.RaisePropertyChanged("selBerichttype")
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
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
