' Holds a single text selection value, which is written as the nested statusgegevens element of
' the request type, and raises PropertyChanged on every assignment.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Namespace ref.nl.minlnv.meldingen.v3
<GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class statusgegevensType
    Inherits System.Object
    Implements INotifyPropertyChanged
    
    Private selMeldingStatusField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property selMeldingStatus() As String
        Get
            Return Me.selMeldingStatusField
        End Get
        Set
            ' Assigning Nothing still raises the notice. XmlSerializer then omits the
            ' selMeldingStatus element, which leaves an empty statusgegevens element if this
            ' object is still attached to a request.
            Me.selMeldingStatusField = value
            Me.RaisePropertyChanged("selMeldingStatus")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
